' Maintains exam papers filed under a tree of question categories. On load it fills the category
' table once, builds the root nodes, loads the year, grade and paper-type lists, and binds the
' paper editors to one binding source. Activating a node records its text for the caption and
' refills the paper grid with that category's papers. Expanding a node rebuilds its children from
' the in-memory category table. Add, delete and reset change only the in-memory paper table;
' nothing reaches the database until the save handler runs the table adapter's update.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Math

Imports ExamSystem.Variables
Imports ExamSystem.[Function]
Imports ExamSystem.Encryption
Public Class 试卷管理
    ''' <summary>
    ''' Supplies the local connection string, the current date and the user table; row 0 of that
    ''' table gives the name, user name and ID written into new papers.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystemConnUser
    Public UserLogin As Integer

    ''' <summary>
    ''' Indexed by tree level; each slot holds the text of the node last activated at that level. A
    ''' node at level 16 or deeper would raise IndexOutOfRangeException.
    ''' </summary>
    Private ClassIfication(15) As String '创建一个16个不同试卷等级ID数组
    Private NodeDataKey As String '储存分类节点DataKey
    '以下定义分类节点停留是的更新状态信息
    Private 用户试卷OneselfID As String '试卷ID
    ''' <summary>
    ''' Category of the active node; used as the prefix of new paper IDs and, when set, limits
    ''' LoadNodes' root pass to that one category.
    ''' </summary>
    Private 分类OneselfID As String '试题分类ID
    ''' <summary>
    ''' Last node passed to BeforeExpand.
    ''' </summary>
    Private MeParentNode As Infragistics.Win.UltraWinTree.UltraTreeNode

    ''' <summary>
    ''' Query helper shared by the three lookup loaders; each loader sets every property again
    ''' before calling RetrunDataSet, so no loader relies on settings left by another.
    ''' </summary>
    Private crakdata As New Dataset.ExamSystemInDeDataDataset
    ''' <summary>
    ''' Holds both the category table read by the tree and the paper table behind the grid, the
    ''' editors and the save.
    ''' </summary>
    Dim ExamSystemDataSet As New DataUpdate.ExamSystemDataSet
    Dim 用户试卷TableAdapter As New DataUpdate.ExamSystemDataSetTableAdapters.用户试卷TableAdapter
    Dim 用户试卷BindingSource As New BindingSource

    Private meCommandText As String '存放执行SQL命令
    Dim 用户试题分类TableAdapter As New DataUpdate.ExamSystemDataSetTableAdapters.用户试题分类TableAdapter
    Dim 用户试题分类BindingSource As New BindingSource

    ''' <summary>
    ''' Order matters: categories are filled before LoadNodes filters them, and Get用户试卷 sets the
    ''' binding source's data member before the editor bindings name its columns.
    ''' </summary>
    Private Sub 试卷管理_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load



        Call InitializeUI()
        Call Get用户试题分类()
        Call LoadNodes(Nothing, False)  '初始化
        Call Get用户试卷年份()
        Call Get用户年级()
        Call Get用户试卷类别()
        ' The added-by box shows the logged-in user's name from row 0 of the user table.
        UltraTextEditor添加人.Text = ConnstrUserStr.用户表.Rows.Item(0)("姓名")
        ' Before any node is activated the grid is filled using "2012" as the category key.
        Call Get用户试卷("2012")

        ' A failing binding shows the exception, and the bindings after it in this block are not
        ' added.
        Try
            UltraTextEditor试卷名称.DataBindings.Add("text", 用户试卷BindingSource, "试卷名称")
            UltraCombo年份.DataBindings.Add("text", 用户试卷BindingSource, "年份")
            ' The grade combo is bound twice: its value to the grade ID and its text to the grade
            ' name.
            UltraCombo年级.DataBindings.Add("value", 用户试卷BindingSource, "年级OneselfID")
            UltraCombo年级.DataBindings.Add("text", 用户试卷BindingSource, "年级")
            UltraCombo试卷类别.DataBindings.Add("text", 用户试卷BindingSource, "试卷类别")
            UltraTextEditor命题人.DataBindings.Add("text", 用户试卷BindingSource, "命题人")
            UltraDateTimeEditor出题日期.DataBindings.Add("Value", 用户试卷BindingSource, "出题日期")
            UltraNumericEditor测试时间.DataBindings.Add("Value", 用户试卷BindingSource, "测试时间")
            UltraNumericEditor试卷题数.DataBindings.Add("Value", 用户试卷BindingSource, "试卷题数")
            UltraTextEditor考试标记.DataBindings.Add("text", 用户试卷BindingSource, "考试标记")
            UltraTextEditor测试目标.DataBindings.Add("text", 用户试卷BindingSource, "测试目标")
            UltraComboEditor是否免费.DataBindings.Add("text", 用户试卷BindingSource, "是否免费")
            UltraComboEditor价格.DataBindings.Add("Value", 用户试卷BindingSource, "出售价格")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    '获取  试卷库分类列表
    Private Sub Get用户试卷类别()
        Dim objDs As New System.Data.DataSet
        With crakdata
            ' Every field is reset here because crakdata is shared with the other lookup loaders.
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT  [OneselfID],[试卷类别]  FROM [用户试卷类别]"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户试卷类别"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        objDs = crakdata.RetrunDataSet

        UltraCombo试卷类别.DataSource = objDs
        UltraCombo试卷类别.DisplayMember = "试卷类别"
        UltraCombo试卷类别.ValueMember = "oneselfID"
    End Sub
    '获取  试卷年份列表
    Private Sub Get用户试卷年份()
        Dim objDs As New System.Data.DataSet
        With crakdata
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT [oneselfID],[年份],[日期] FROM  [用户试卷年份]"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户试卷年份"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        objDs = crakdata.RetrunDataSet
        UltraCombo年份.DataSource = objDs
        UltraCombo年份.DisplayMember = "年份"
        UltraCombo年份.ValueMember = "oneselfID"
        ' Preselects the current year; once bound, the current paper's year replaces it whenever
        ' the binding source has a current row.
        UltraCombo年份.Text = ConnstrUserStr.当前日期.Year.ToString
    End Sub
    '获取  年级列表
    Private Sub Get用户年级()
        Dim objDs As New System.Data.DataSet
        With crakdata
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT  [OneselfID],[年级],[排序],[日期] FROM  [系统年级]"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统年级"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        objDs = crakdata.RetrunDataSet
        UltraCombo年级.DataSource = objDs
        UltraCombo年级.DisplayMember = "年级"
        UltraCombo年级.ValueMember = "oneselfID"
        ' Preselected grade; the bound paper's grade replaces it in the same way.
        UltraCombo年级.Text = "九年级"
    End Sub
    '设置  等级建立
    Private Sub InitializeUI()
        ' Setup the level settings, including the level appearances
        With Me.UltraTree
            ' First initialize the appearance collection and store our appearances
            ' under their keys
            With .Appearances
                ' Appearances are stored by key so each node level below can reuse one; Image
                ' values index the tree's image list.
                .Add("中学")
                With .Item("中学")
                    .Image = 0
                End With

                .Add("年级")
                With .Item("年级")
                    .Image = 1
                    .ForeColor = Color.SeaGreen
                End With

                .Add("科目")
                With .Item("科目")
                    .Image = 2
                    .ForeColor = Color.CornflowerBlue
                End With

                .Add("版本")
                With .Item("版本")
                    .Image = 3
                    .ForeColor = Color.CornflowerBlue
                End With

                .Add("试卷")
                With .Item("试卷")
                    .Image = 4
                    .ForeColor = Color.CornflowerBlue
                End With
            End With

            ' Now that our appearances are set up, we can add the settings for each node level
            With .NodeLevelOverrides(0)
                ' Levels 0 and 1 show an expander until expansion finds no children, and
                ' double-click toggles them; levels 2 to 4 get only an appearance.
                .ShowExpansionIndicator = Infragistics.Win.UltraWinTree.ShowExpansionIndicator.CheckOnExpand
                .NodeDoubleClickAction = Infragistics.Win.UltraWinTree.NodeDoubleClickAction.ToggleExpansion

                ' Assign the standard appearance to the nodes of this level
                .NodeAppearance = UltraTree.Appearances("中学")
                .SelectedNodeAppearance.BackColor = Color.Transparent
                .SelectedNodeAppearance.ForeColor = Color.Black
            End With

            With .NodeLevelOverrides(1)
                .ShowExpansionIndicator = Infragistics.Win.UltraWinTree.ShowExpansionIndicator.CheckOnExpand
                .NodeDoubleClickAction = Infragistics.Win.UltraWinTree.NodeDoubleClickAction.ToggleExpansion
                .NodeAppearance = UltraTree.Appearances("年级")
            End With

            With .NodeLevelOverrides(2)
                .NodeAppearance = UltraTree.Appearances("科目")
            End With

            With .NodeLevelOverrides(3)
                .NodeAppearance = UltraTree.Appearances("版本")
            End With

            With .NodeLevelOverrides(4)
                .NodeAppearance = UltraTree.Appearances("试卷")
            End With

        End With
    End Sub

    ''' <summary>
    ''' Builds nodes from the category table already in memory. Each node's Key and DataKey are both
    ''' the record's OneselfID, and child lookups and paper queries use that value.
    ''' </summary>
    Private Sub LoadNodes(ByVal ParentNode As Infragistics.Win.UltraWinTree.UltraTreeNode, ByVal AddKey As Boolean)
        ' This procedure handles the actual loading of the nodes. If ParentNode
        ' is nothing, we are loading the root nodes. Otherwise we are loading
        ' child nodes under the given parent. The OneselfID of each record is
        ' put into both the Key and the DataKey of its node.

        Dim node1 As Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim 分类dv As New DataView
        Dim 分类strName As String
        Dim 分类Key As String
        Dim 分类DataKey As String
        Dim I As Integer

        If ParentNode Is Nothing Then
            ' Since we are loading the root nodes, clear out the
            ' current nodes
            UltraTree.Nodes.Clear()

            '如果分类OneselfID 是空，则加载顶级分类，否则加载该分类
            If 分类OneselfID = Nothing Then
                分类dv = ExamSystemDV.GetDataView("FatherID='0'", "用户试题分类", ExamSystemDataSet, "DS")
            Else
                分类dv = ExamSystemDV.GetDataView("OneselfID='" & 分类OneselfID & "'", "用户试题分类", ExamSystemDataSet, "DS")
            End If

            ' Loop through the records in the view
            For I = 0 To 分类dv.Count - 1
                分类strName = 分类dv.Item(I).Row.Item("名称").ToString
                分类Key = 分类dv.Item(I).Row.Item("OneselfID").ToString

                分类DataKey = 分类dv.Item(I).Row.Item("OneselfID").ToString

                node1 = UltraTree.Nodes.Add(分类Key, 分类strName)

                node1.DataKey = 分类DataKey

            Next
        Else
            ' Make sure there are no child nodes
            If ParentNode.Nodes.Count > 0 Then
                ' Clear the nodes before reloading.
                ParentNode.Nodes.Clear()
            End If

            分类dv = ExamSystemDV.GetDataView("FatherID='" + ParentNode.DataKey + "'", "用户试题分类", ExamSystemDataSet, "DS")

            ' Loop through the records in the view
            For I = 0 To 分类dv.Count - 1
                分类strName = 分类dv.Item(I).Row.Item("名称").ToString
                分类Key = 分类dv.Item(I).Row.Item("OneselfID").ToString

                分类DataKey = 分类dv.Item(I).Row.Item("OneselfID").ToString

                node1 = ParentNode.Nodes.Add(分类Key, 分类strName)

                node1.DataKey = 分类DataKey
            Next
        End If
    End Sub

    '获取用户试题分类
    Private Sub Get用户试题分类()
        用户试题分类TableAdapter.Fill(ExamSystemDataSet.用户试题分类)
        用户试题分类BindingSource.DataSource = ExamSystemDataSet
        用户试题分类BindingSource.DataMember = "用户试题分类"
    End Sub

    '获取用户试卷
    Private Sub Get用户试卷(ByVal FatherID As String)
        ' The fill clears the table, so papers added or edited and not yet saved are offered for
        ' saving first.
        用户试卷BindingSource.EndEdit()
        ' Answering No leaves the pending paper changes to be discarded by the fill on the next
        ' line.
        If ExamSystemDataSet.用户试卷.GetChanges IsNot Nothing AndAlso MsgBox("试卷尚未保存,是否保存?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Call UltraButton保存退出_Click(Nothing, Nothing)
        用户试卷TableAdapter.FillBy分类OneselfID(ExamSystemDataSet.用户试卷, FatherID)
        用户试卷BindingSource.DataSource = ExamSystemDataSet
        用户试卷BindingSource.DataMember = "用户试卷"
        ' Rebinding the grid each time makes it show the rows of the newly filled table.
        UltraGrid试卷.DataSource = 用户试卷BindingSource
    End Sub
    '试卷分类节点更新时发生
    Private Sub UltraTree_AfterActivate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles UltraTree.AfterActivate

        ' Activating a shallower node leaves deeper slots as they were, but className reads only
        ' slots 0 to Level, so stale entries are not shown.
        ClassIfication(e.TreeNode.Level) = e.TreeNode.Text
        分类OneselfID = e.TreeNode.DataKey
        Call className(e.TreeNode.Level)
        ' DataKey holds the category's OneselfID, so the grid lists that category's papers.
        Call Get用户试卷(e.TreeNode.DataKey)


    End Sub
    '设置  等级建立
    Private Sub className(ByVal Level As Integer)
        ' Rebuilds the caption from scratch. For example, Level 2 with slots A, B, C gives
        ' "用户试卷:>>A>>B>>C", since the loop runs for I = 0, 1 and 2.
        Dim I As Integer = 0
        UltraTilePanel2.Tiles("UltraTile2").Caption = "用户试卷:"
        Do Until I > Level
            UltraTilePanel2.Tiles("UltraTile2").Caption = UltraTilePanel2.Tiles("UltraTile2").Caption & ">>" & ClassIfication(I)
            I = I + 1
        Loop
    End Sub
    '试卷分类节点停留时发生--未及时获得子类时
    Private Sub UltraTree_AfterSelect(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles UltraTree.AfterSelect

    End Sub

    '试卷分类节点更新时发生
    Private Sub UltraTree_BeforeExpand(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.CancelableNodeEventArgs) Handles UltraTree.BeforeExpand
        ' Only when the expanding node is also the active one does its key, with spaces and the
        ' characters RemoveOtherChar drops stripped, become the current category; expanding any
        ' other node leaves 分类OneselfID unchanged.
        If e.TreeNode Is UltraTree.ActiveNode Then 分类OneselfID = Replace(ExamSystemStr.RemoveOtherChar(e.TreeNode.Key), " ", "")
        '填充下级分类列表
        LoadNodes(e.TreeNode, True)
        MeParentNode = e.TreeNode
    End Sub

    ''' <summary>
    ''' The new ID is the current category ID followed by the string GetTimeOneself(10) returns.
    ''' Values are passed by position, so their order must match the paper table's column order. The
    ''' adder and reviewer fields both take the current user and date.
    ''' </summary>
    Private Sub UltraButton添加试卷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton添加试卷.Click
        用户试卷OneselfID = 分类OneselfID & ExamSystemStr.GetTimeOneself(10)

        ExamSystemDataSet.Tables("用户试卷").Rows.Add(用户试卷OneselfID, 分类OneselfID, "", "2012", "", "", "无", "单元测试", ConnstrUserStr.用户表.Rows.Item(0)("姓名"), "", 20, "", "单位测试", 20, ConnstrUserStr.当前日期, "", ConnstrUserStr.当前日期, "收费", 1, "通过", ConnstrUserStr.用户表.Rows.Item(0)("OneselfID"), ConnstrUserStr.用户表.Rows.Item(0)("用户名"), ConnstrUserStr.用户表.Rows.Item(0)("姓名"), ConnstrUserStr.当前日期, ConnstrUserStr.用户表.Rows.Item(0)("OneselfID"), ConnstrUserStr.用户表.Rows.Item(0)("用户名"), ConnstrUserStr.用户表.Rows.Item(0)("姓名"), ConnstrUserStr.当前日期)

        用户试卷BindingSource.EndEdit()
    End Sub

    Private Sub UltraButton删除试卷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton删除试卷.Click
        ' Find uses the table's primary key and returns Nothing when no row has that ID, in which
        ' case nothing is deleted.
        Dim 删除Row As DataRow = ExamSystemDataSet.Tables("用户试卷").Rows.Find(用户试卷OneselfID)
        ' Delete removes a row added since the last fill or save outright; any other row is only
        ' marked deleted until the save sends the delete.
        If 删除Row IsNot Nothing Then 删除Row.Delete()

    End Sub

    ''' <summary>
    ''' Changes made before the last save are not undone, because AcceptChanges after a successful
    ''' update resets the baseline.
    ''' </summary>
    Private Sub UltraButton重置试卷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton重置试卷.Click
        ' RejectChanges drops the papers added since the last load or save and undoes their edits
        ' and deletions; the table keeps its columns and primary key.
        ExamSystemDataSet.Tables("用户试卷").RejectChanges()
    End Sub

    Private Sub UltraButton保存退出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton保存退出.Click
        ' Validate pushes pending control edits into the bindings, and EndEdit commits them to the
        ' current row before the update reads row states.
        Try
            Me.Validate()
            '保存用户试卷表内容
            用户试卷BindingSource.EndEdit()

            用户试卷TableAdapter.Update(ExamSystemDataSet.Tables("用户试卷"))
            ' Also clears the change state of the category table, since it is accepted on the
            ' whole dataset.
            ExamSystemDataSet.AcceptChanges()
            MsgBox("更新完毕!!")
        Catch ex As Exception
            ' The full exception is appended to the error log with the form's caption; rows that
            ' were not written stay pending for the next save.
            Call ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Text)
            MsgBox("更新失败!!")
        End Try

    End Sub

    Private Sub UltraCombo年份_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraCombo年份.InitializeLayout
        ' Only the year text is shown in the drop-down; the ID stays as the value member.
        UltraCombo年份.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True

    End Sub

    Private Sub UltraCombo年级_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraCombo年级.InitializeLayout
        UltraCombo年级.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        ' Sort order and ID are hidden, so only the grade name and date columns show.
        UltraCombo年级.DisplayLayout.Bands(0).Columns("排序").Hidden = True
    End Sub

    Private Sub UltraCombo试卷类别_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraCombo试卷类别.InitializeLayout
        UltraCombo试卷类别.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
    End Sub

    ''' <summary>
    ''' Records the ID of whichever row is active when the selection is about to change; the delete
    ''' button acts on this ID.
    ''' </summary>
    Private Sub UltraGrid试卷_BeforeSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid试卷.BeforeSelectChange
        If UltraGrid试卷.ActiveRow IsNot Nothing Then
            Dim ActiveRowIndex As Integer = UltraGrid试卷.ActiveRow.Index
            用户试卷OneselfID = UltraGrid试卷.Rows.Item(ActiveRowIndex).Cells("OneselfID").Value
        End If
    End Sub

    ''' <summary>
    ''' The grid lists only a few columns; the hidden fields are edited through the bound editors on
    ''' the form.
    ''' </summary>
    Private Sub UltraGrid试卷_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid试卷.InitializeLayout
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("分类OneselfID").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("年级OneselfID").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("年份").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("年级").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("测试目标").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("试卷类别").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("命题人").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("状态").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("试卷题数").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("ID列表").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("考试标记").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("测试时间").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("出题日期").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("新试卷").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("是否免费").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("出售价格").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("审核").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("审核用户OneselfID").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("审核用户").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("审核姓名").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("审核日期").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("添加OneselfID").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("添加姓名").Hidden = True
        UltraGrid试卷.DisplayLayout.Bands(0).Columns("添加日期").Hidden = True
    End Sub

    ''' <summary>
    ''' Commits the name when focus leaves the box, so the grid shows the new name without waiting
    ''' for a save.
    ''' </summary>
    Private Sub UltraTextEditor试卷名称_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraTextEditor试卷名称.Leave
        用户试卷BindingSource.EndEdit()
    End Sub
End Class
