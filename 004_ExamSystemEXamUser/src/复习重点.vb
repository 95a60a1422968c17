' Lets the current user browse their own review-point categories in a tree, list the review points
' under the chosen category in a grid, and preview each point's question document in an embedded
' browser. On load, both tables of one shared dataset are filled for the user in the first row of
' the user table, and only the root tree nodes are built. Deeper levels are loaded each time a
' node expands. Activating a node filters the grid by that node's key. Selecting a grid row
' fetches the question row, writes its stored archive bytes to a temp folder, decompresses it and
' shows the resulting HTML. Deletes are local until Save pushes the table to the database.
Imports ExamSystem.Variables
Imports ExamSystem.[Function]
Imports System.Data.SqlClient
Imports System.IO
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinGrid
Imports ExamSystem.DataUpdate

Public Class 复习重点
    ''' <summary>
    ''' Supplies the user table whose first row's OneselfID scopes both fills, the local connection
    ''' string, and the temp folder paths used for the preview.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystemConnUser
    ''声明变量
    Private WinRarFile As String
    ''' <summary>
    ''' WordFile is the file name returned by decompression. FileData holds the archive bytes and
    ''' WinRarFile the archive's file name, both from the last fetched question row.
    ''' </summary>
    Private WordFile As String
    Private FileData() As Byte
    Private FileType As String
    Private 分类OneselfID As String
    ''' <summary>
    ''' Holds the text of the last activated node at each tree level, indexed by level, so levels 0
    ''' to 20 fit. className joins entries 0 through the current level.
    ''' </summary>
    Private ClassIfication(20) As String
    Private EXpParentNode(10) As UltraTreeNode
    Private NodeLevel As Integer
    Private 试题OneselfID As String
    Private 复习重点OneselfID As String
    Private mc年级OneselfID As String
    ''' <summary>
    ''' The question row last returned by Get用户试题库, read for its 文理 and 文件名类型 columns.
    ''' </summary>
    Private 试题Row As DataRow

    ''' <summary>
    ''' A single dataset shared by both adapters, the tree filters, the grid views and Save, so
    ''' edits made through the grid are what Save sends.
    ''' </summary>
    Private ExamSystemDataSet As New DataUpdate.ExamSystemDataSet
    Private 用户分类TableAdapter As New DataUpdate.ExamSystemDataSetTableAdapters.用户分类TableAdapter
    Private 用户分类BindingSource As New BindingSource

    Private 用户复习重点TableAdapter As New DataUpdate.ExamSystemDataSetTableAdapters.用户复习重点TableAdapter
    Private 用户复习重点BindingSource As New BindingSource

    ''窗体加载
    Private Sub 复习重点_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call InitializeUI()

        ' 用户分类 must be filled before LoadNodes, which builds nodes only from that in-memory table.
        Call Get用户分类()
        Call Get用户复习重点()
        Call LoadNodes(Nothing, False)

        复习重点OneselfID = Nothing

    End Sub

    ''' <summary>
    ''' Registers one named appearance per tree level and binds levels 0 to 4 to them. Levels 0 and
    ''' 1 show an expansion indicator until an expand finds no children, and double-clicking toggles
    ''' them.
    ''' </summary>
    Private Sub InitializeUI()
        Dim t As UltraTree = Me.UltraTree

        With t.Appearances
            .Add("中学") : With .Item("中学")
                .Image = 0
            End With
            .Add("年级") : With .Item("年级")
                .Image = 1
                .ForeColor = Color.SeaGreen
            End With
            .Add("科目") : With .Item("科目")
                .Image = 2
                .ForeColor = Color.CornflowerBlue
            End With
            .Add("版本") : With .Item("版本")
                .Image = 3
                .ForeColor = Color.CornflowerBlue
            End With
            .Add("试卷") : With .Item("试卷")
                .Image = 4
                .ForeColor = Color.CornflowerBlue
            End With
        End With

        With t.NodeLevelOverrides(0)
            .ShowExpansionIndicator = ShowExpansionIndicator.CheckOnExpand
            .NodeDoubleClickAction = NodeDoubleClickAction.ToggleExpansionWhenExpansionIndicatorVisible
            .NodeAppearance = Me.UltraTree.Appearances.Item("中学")
            ' Selecting a root node leaves its background and text colour unchanged.
            .SelectedNodeAppearance.BackColor = Color.Transparent
            .SelectedNodeAppearance.ForeColor = Color.Black
        End With

        With t.NodeLevelOverrides(1)
            .ShowExpansionIndicator = ShowExpansionIndicator.CheckOnExpand
            .NodeDoubleClickAction = NodeDoubleClickAction.ToggleExpansionWhenExpansionIndicatorVisible
            .NodeAppearance = Me.UltraTree.Appearances.Item("年级")
        End With

        With t.NodeLevelOverrides(2)
            .NodeAppearance = Me.UltraTree.Appearances.Item("科目")
        End With
        With t.NodeLevelOverrides(3)
            .NodeAppearance = Me.UltraTree.Appearances.Item("版本")
        End With
        With t.NodeLevelOverrides(4)
            .NodeAppearance = Me.UltraTree.Appearances.Item("试卷")
        End With
    End Sub

    ''加载树
    Private Sub LoadNodes(ByVal ParentNode As UltraTreeNode, ByVal AddKey As Boolean)
        ' With no parent, clears the whole tree and adds the category rows whose FatherID is '0'.
        ' Otherwise it replaces the parent's children with the rows whose FatherID equals the
        ' parent's DataKey. Each node gets OneselfID as both Key and DataKey. For example, a root
        ' with OneselfID 'A1' loads children filtered by FatherID='A1'.
        Dim treeNode As UltraTreeNode
        Dim dv As New DataView
        If ParentNode Is Nothing Then
            ' We are being asked to load the root nodes.
            Me.UltraTree.Nodes.Clear()
            dv = ExamSystemDV.GetDataView("FatherID='0'", "用户分类", ExamSystemDataSet, "DS")
            For i = 0 To dv.Count - 1
                Dim txt As String = dv.Item(i).Row("分类").ToString
                Dim OneselfID As String = dv.Item(i).Row("OneselfID").ToString
                Dim aa As String = dv.Item(i).Row("OneselfID").ToString
                treeNode = Me.UltraTree.Nodes.Add(OneselfID, txt)
                treeNode.DataKey = aa
            Next
        Else
            ' We are being asked to load the child nodes for the given parent.
            ParentNode.Nodes.Clear()
            dv = ExamSystemDV.GetDataView("FatherID='" + ParentNode.DataKey + "'", "用户分类", ExamSystemDataSet, "DS")
            For i = 0 To dv.Count - 1
                Dim txt As String = dv.Item(i).Row("分类").ToString
                Dim OneselfID As String = dv.Item(i).Row("OneselfID").ToString
                Dim aa As String = dv.Item(i).Row("OneselfID").ToString
                treeNode = ParentNode.Nodes.Add(OneselfID, txt)
                treeNode.DataKey = aa
            Next
        End If
    End Sub

    ''获取用户分类
    Private Sub Get用户分类()
        ' Loads only this user's categories of kind "复习重点". Rows(0) needs at least one row in the
        ' user table.
        Me.用户分类TableAdapter.FillBy用户OneselfID类别(Me.ExamSystemDataSet.用户分类, Me.ConnstrUserStr.用户表.Rows(0).Item("OneselfID"), "复习重点")
        Me.用户分类BindingSource.DataSource = Me.ExamSystemDataSet
        Me.用户分类BindingSource.DataMember = "用户分类"
    End Sub

    ''获取用户复习重点
    Private Sub Get用户复习重点()
        '用户复习重点数据表
        Me.用户复习重点TableAdapter.FillBy用户OneselfID(Me.ExamSystemDataSet.用户复习重点, Me.ConnstrUserStr.用户表.Rows(0).Item("OneselfID"))
        ' Save relies on this binding source's EndEdit to commit pending grid edits to the table.
        Me.用户复习重点BindingSource.DataSource = Me.ExamSystemDataSet
        Me.用户复习重点BindingSource.DataMember = "用户复习重点"
    End Sub


    ''grid复习重点控件点击事件
    Private Sub UltraGrid复习重点_BeforeSelectChange(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid复习重点.BeforeSelectChange
        ' Nothing is loaded when the grid has no active row.
        If Not (Me.UltraGrid复习重点.ActiveRow Is Nothing) Then
            Dim rowindex As Integer = Me.UltraGrid复习重点.ActiveRow.Index
            ' The review point's 知识点OneselfID is used as the question's OneselfID inside the table
            ' named by its hidden 表名 column.
            Me.试题OneselfID = Me.UltraGrid复习重点.Rows(rowindex).Cells("知识点OneselfID").Value
            Dim BiaoMing As String = Me.UltraGrid复习重点.Rows(rowindex).Cells("表名").Value
            ' Keeping this id lets the delete button act on the row.
            Me.复习重点OneselfID = Me.UltraGrid复习重点.Rows(rowindex).Cells("OneselfID").Value
            Call Get用户试题库(BiaoMing, Me.试题OneselfID)
            ' 文理 and 文件名类型 are the question's own. A failure while reading them is ignored, and
            ' the document is still loaded below. Any unknown value falls back to the first option.
            Try
                Dim strWl As String = Me.试题Row("文理").ToString
                If strWl = "无" Then
                    Me.UltraOptionSet文理.ValueList.SelectedIndex = 0
                ElseIf strWl = "文" Then
                    Me.UltraOptionSet文理.ValueList.SelectedIndex = 1
                ElseIf strWl = "理" Then
                    Me.UltraOptionSet文理.ValueList.SelectedIndex = 2
                Else
                    Me.UltraOptionSet文理.ValueList.SelectedIndex = 0
                End If

                Dim Str文件名类型 As String = Me.试题Row("文件名类型").ToString
                If Str文件名类型 = "DOC文档" Then
                    Me.UltraOptionSet文档.ValueList.SelectedIndex = 0
                    Me.FileType = "DOC文档"
                ElseIf Str文件名类型 = "PPT文档" Then
                    Me.UltraOptionSet文档.ValueList.SelectedIndex = 1
                    Me.FileType = "PPT文档"
                Else
                    Me.UltraOptionSet文档.ValueList.SelectedIndex = 0
                    Me.FileType = Nothing
                End If
            Catch ex As Exception

            End Try
            ' Runs even if reading the columns above failed. In that case FileType may still hold
            ' the value from an earlier row.
            Call SaveWordFromSqlserver()
        End If
    End Sub

    ''grid复习重点初始化布局事件
    Private Sub UltraGrid复习重点_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid复习重点.InitializeLayout
        Me.UltraGrid复习重点.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        Me.UltraGrid复习重点.DisplayLayout.Bands(0).Columns("学习计划OneselfID").Hidden = True
        Me.UltraGrid复习重点.DisplayLayout.Bands(0).Columns("用户OneselfID").Hidden = True
        Me.UltraGrid复习重点.DisplayLayout.Bands(0).Columns("用户分类OneselfID").Hidden = True
        Me.UltraGrid复习重点.DisplayLayout.Bands(0).Columns("表名").Hidden = True
        Me.UltraGrid复习重点.DisplayLayout.Bands(0).Columns("知识点OneselfID").Hidden = True
    End Sub

    ''获取用户试题库
    Public Sub Get用户试题库(ByVal 用户试题库 As String, ByVal meOneselfID As String)
        ' Selects one question from the table named by 用户试题库, inserting the table name as given
        ' and doubling single quotes in the id. For example, O'N becomes 'O''N'. The row is read
        ' as Rows(0) of the returned table with the same name, so an empty result throws here.
        Dim ExamSystemInDeDataDataset As New Dataset.ExamSystemInDeDataDataset
        Dim DataSet As New System.Data.DataSet
        Dim sqltext As String = "SELECT [OneselfID],[试题分类OneselfID],[添加人OneselfID],[标题],[题型],[难度],[适用级别],[添加日期],[添加用户],[添加人姓名],[试题内容预览],[文理],[试题内容],[文件名],[文件名类型],[分数],[所属试卷名],[提取次数],[提取日期],[审核OneselfID],[审核用户],[审核人姓名],[审核日期],[推荐程度],[选取标志],[屏蔽标志],[日期],[试题资料],[知识点OneselfID],[状态],[是否免费],[出售价格] FROM " & 用户试题库 & " where [OneselfID]='" & Replace(meOneselfID, "'", "''") & "'"
        With ExamSystemInDeDataDataset
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = sqltext
            .SqlConnStr = Me.ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = 用户试题库
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        DataSet = ExamSystemInDeDataDataset.RetrunDataSet
        Me.WinRarFile = DataSet.Tables(用户试题库).Rows(0).Item("文件名")
        Me.FileData = DataSet.Tables(用户试题库).Rows(0).Item("试题内容")
        Me.试题Row = DataSet.Tables(用户试题库).Rows(0)
    End Sub

    ''读取sqlserver数据到word并保存
    Private Sub SaveWordFromSqlserver()
        ' Waits for the blank page to finish loading (ReadyState 4) before the temp folders are
        ' emptied, so the earlier preview is off screen when its files are deleted.
        Me.AxWebBrowser知识点.Navigate("about:blank")  '清空浏览器
        Do While Me.AxWebBrowser知识点.ReadyState <> 4
            Application.DoEvents()
        Loop
        Call ExamSystem.[Function].ExamSystemFileOperation.DeleteDirFile(Me.ConnstrUserStr.RarZsdTemp, False)        '清空文件夹
        Call ExamSystem.[Function].ExamSystemFileOperation.DeleteDirFile(Me.ConnstrUserStr.OfficeFileZsdTemp, False)
        ' CreateNew throws if the file already exists, which the folder cleanup above prevents for
        ' a repeated name.
        Dim fs As New FileStream(Me.ConnstrUserStr.RarZsdTemp & Me.WinRarFile, FileMode.CreateNew) '创建新文件
        Dim bw As New BinaryWriter(fs)
        bw.Write(Me.FileData)
        bw.Close()
        Dim WinRar As New ExamSystem.[Function].WinRar
        ' Extracts the archive from RarZsdTemp into OfficeFileZsdTemp. The returned file name is
        ' then passed to GetHtml with HtmlZsdTemp, and the browser navigates to the path it
        ' returns.
        Me.WordFile = WinRar.WrarDecompression(Me.ConnstrUserStr.RarZsdTemp, Me.ConnstrUserStr.OfficeFileZsdTemp, Me.WinRarFile, FileType)
        Me.AxWebBrowser知识点.Navigate(ExamSystem.[Function].ExamSystemFileOperation.GetHtml(Me.ConnstrUserStr.HtmlZsdTemp, Me.WordFile))
    End Sub

    ''退出
    Private Sub UltraButton退出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton退出.Click
        Me.Close()
    End Sub

    '' 删除复习重点
    Private Sub UltraButton删除重点_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UltraButton删除重点.Click
        ' VB treats an empty string as equal to Nothing too. The id is cleared on load and after
        ' each delete.
        If Me.复习重点OneselfID = Nothing Then
            MsgBox("请选择复习重点!!", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' FindByOneselfID returns Nothing for an id missing from the table, and Delete would then
        ' throw.
        Dim row As ExamSystemDataSet.用户复习重点Row = Me.ExamSystemDataSet.用户复习重点.FindByOneselfID(Me.复习重点OneselfID)
        ' Only marks the row deleted in the dataset. The database changes when Save runs.
        row.Delete()
        Me.复习重点OneselfID = Nothing
        Me.用户复习重点BindingSource.EndEdit()
        ' Rebinds the grid to a fresh view for the current category so the deleted row drops out.
        Me.UltraGrid复习重点.DataSource = ExamSystemDV.GetDataView("用户分类OneselfID='" & Me.分类OneselfID & "'", "用户复习重点", ExamSystemDataSet, "DS")

    End Sub

    '' 保存复习重点
    Private Sub UltraButton保存_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UltraButton保存.Click
        Try
            ' Validate and EndEdit commit any cell still being edited before Update sends the
            ' inserts, updates and deletes.
            Me.Validate()
            Me.用户复习重点BindingSource.EndEdit()
            Me.用户复习重点TableAdapter.Update(CType(Me.ExamSystemDataSet.Tables("用户复习重点"), ExamSystemDataSet.用户复习重点DataTable))
            Me.ExamSystemDataSet.AcceptChanges()
            MsgBox("更新完毕!!", MsgBoxStyle.OkOnly)
        Catch ex As Exception
            ' The exception text is appended to the error log with the form title. AcceptChanges
            ' is skipped, so changes not yet sent stay pending for another attempt.
            Call ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
            MsgBox("更新失败!!", MsgBoxStyle.OkOnly)
        End Try
    End Sub
    ''tree控件后事件
    Private Sub UltraTree_AfterActivate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles UltraTree.AfterActivate
        ' Stores the node text at its level and rebuilds the path label. Entries for lower levels
        ' keep whatever text was stored when nodes at those levels were last activated.
        NodeLevel = e.TreeNode.Level
        Me.ClassIfication(NodeLevel) = e.TreeNode.Text
        Call className(NodeLevel)
        ' The node Key is the category's OneselfID, which the grid filter and the delete refresh
        ' both use.
        Me.分类OneselfID = e.TreeNode.Key
        Me.UltraGrid复习重点.DataSource = ExamSystemDV.GetDataView("用户分类OneselfID='" & Me.分类OneselfID & "'", "用户复习重点", ExamSystemDataSet, "DS")
    End Sub

    ''tree控件选中事件
    Private Sub UltraTree_AfterSelect(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles UltraTree.AfterSelect

    End Sub

    ''树扩展事件
    Private Sub UltraTree_BeforeExpand(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTree.CancelableNodeEventArgs) Handles UltraTree.BeforeExpand
        ' Children are rebuilt from the dataset on every expansion, replacing any earlier ones.
        Call LoadNodes(e.TreeNode, False)
        If e.TreeNode Is Me.UltraTree.ActiveNode Then Me.分类OneselfID = e.TreeNode.Key
    End Sub

    ''设置显示分类
    Private Sub className(ByVal Level As Integer)
        ' Builds the path label from ClassIfication(0) through ClassIfication(Level). For example,
        ' Level 2 with entries 初中, 初一, 数学 gives "分类:>>初中>>初一>>数学".
        Dim i As Integer = 0
        Me.UltraTilePanel1.Tiles("UltraTile1").Text = "分类:"
        Do While Not (i > Level)
            Me.UltraTilePanel1.Tiles("UltraTile1").Text = Me.UltraTilePanel1.Tiles("UltraTile1").Text & ">>" & Me.ClassIfication(i)
            i = i + 1
        Loop

    End Sub

End Class
