' Maintains a tree of question categories held in the 用户试题分类 table: rows are filled into a typed
' dataset, shown in an UltraTree that loads one level at a time, and edited through controls bound
' to the same table. Each row points to its parent through FatherID, root rows use FatherID "0",
' and a new child's OneselfID is its parent's ID plus a two-digit suffix. Activating a node stores
' its ID, parent ID, depth and node in form fields, and the add, delete and rename handlers then
' read those fields. Additions, edits and deletions stay in the dataset until the exit button
' writes them back through the table adapter.
Imports ExamSystem.DataUpdate
Imports Infragistics.Win
Imports Infragistics.Win.Layout
Imports Infragistics.Win.UltraWinTree
Imports System.Drawing
Imports ExamSystem.Dataset
Imports ExamSystem.Variables
Imports ExamSystem.Function

Public Class 分类维护
    ''' <summary>
    ''' Supplies the current user as row 0 of 用户表 (ID, user name, name and the 权限 string whose
    ''' fourth character sets edit rights) and the 当前日期 time stamped into new rows.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystemConnUser
    ''' <summary>
    ''' Caption of the last activated node at each tree level, indexes 0 to 10; className reads it
    ''' to build the breadcrumb.
    ''' </summary>
    Dim ClassIfication(10) As String
    Dim NodeDataKey As String
    Dim 分类OneselfID As String '分类数据内部ID
    Dim 分类FatherID As String '分类数据父级ID
    ''' <summary>
    ''' Set by 新建下级 and cleared whenever a node is activated; the name editor's Leave handler uses
    ''' it to choose which level to reload.
    ''' </summary>
    Dim Add分类TF As Boolean
    ''' <summary>
    ''' Last activated node at each level, indexes 0 to 10; entry NodeLevel - 1 is treated as the
    ''' active node's parent when a level is reloaded.
    ''' </summary>
    Dim EXpParentNode(10) As UltraTreeNode
    ''' <summary>
    ''' Depth of the active node, 0 for roots.
    ''' </summary>
    Dim NodeLevel As Integer
    Dim crakdata As New ExamSystemInDeDataDataset
    Dim TxtFileOperation As ExamSystemFileOperation
    Dim ExamSystemDataSet As New ExamSystem.DataUpdate.ExamSystemDataSet
    Dim 用户试题分类TableAdapter As New ExamSystem.DataUpdate.ExamSystemDataSetTableAdapters.用户试题分类TableAdapter
    Dim 用户试题分类BindingSource As New System.Windows.Forms.BindingSource


    Private Sub 分类维护_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Add分类TF = False
        Try
            ' The table must be filled before LoadNodes reads it; the action buttons stay disabled
            ' until AfterActivate checks the user's rights for a chosen node.
            InitializeUI()
            Get用户试题分类()
            ' 加载节点到treeview控件
            LoadNodes(Nothing, False)
            UltraButton新建下级.Enabled = False
            UltraButton新建同级.Enabled = False
            UltraButton册除分类.Enabled = False
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

#Region "界面初始化"
    ''' <summary>
    ''' Defines one named appearance per tree depth, using image indexes 0 to 4 from the tree's
    ''' image list, and assigns them by level; only levels 0 and 1 also get an expansion indicator
    ''' and double-click toggling.
    ''' </summary>
    Private Sub InitializeUI()
        ' 向treeview控件添加节点
        With UltraTree

            ' 添加外观
            With .Appearances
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
            End With 'End Add

            ' 在树的每一级上自定义节点的外观和行为
            With .NodeLevelOverrides(0)
                ' CheckOnExpand shows the indicator before any children exist, which suits nodes
                ' whose children are added only when BeforeExpand loads them.
                .ShowExpansionIndicator = ShowExpansionIndicator.CheckOnExpand
                .NodeDoubleClickAction = UltraWinTree.NodeDoubleClickAction.ToggleExpansionWhenExpansionIndicatorVisible
                .NodeAppearance = UltraTree.Appearances("中学")
                .SelectedNodeAppearance.BackColor = Color.Transparent
                .SelectedNodeAppearance.ForeColor = Color.Black
            End With

            With .NodeLevelOverrides(1)
                .ShowExpansionIndicator = ShowExpansionIndicator.CheckOnExpand
                .NodeDoubleClickAction = UltraWinTree.NodeDoubleClickAction.ToggleExpansionWhenExpansionIndicatorVisible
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

#End Region

#Region "加载代码"
    ' 向树控件添加节点
    Private Sub LoadNodes(ByVal ParentNode As UltraTreeNode, ByVal AddKey As Boolean)
        ' Rebuilds one level: with no parent it replaces all roots with rows whose FatherID is
        ' "0", otherwise it clears the parent's children and adds rows whose FatherID is the
        ' parent's DataKey. Clearing first keeps repeated expands from adding duplicates. Each
        ' node gets OneselfID as both Key and DataKey, and AfterActivate and BeforeExpand read the
        ' Key back as the category ID.
        Dim tmpNode As UltraTreeNode
        '查找数据作备用
        Dim dataview As New DataView
        '检查是否有父节点，如果父节点是nothing,添加节点到tree根      
        If ParentNode Is Nothing Then
            '如果是第一次调用，清除所有树中的级节点，加载从数据源表中选出的根节点
            UltraTree.Nodes.Clear()
            dataview = CType(GetDataView(Nothing, "0"), DataView)

            Dim i As Integer

            Dim strName As String
            Dim tmpKey As String
            Dim DataKey As String
            For i = 0 To dataview.Count - 1
                strName = dataview(i).Row("名称").ToString
                tmpKey = dataview(i).Row("OneselfID").ToString
                DataKey = dataview(i).Row("OneselfID").ToString
                tmpNode = UltraTree.Nodes.Add(tmpKey, strName)
                tmpNode.DataKey = DataKey
            Next
        Else
            '如果这不是树的第一个父节点，添加子节点到父节点
            ParentNode.Nodes.Clear()
            dataview = CType(GetDataView(Nothing, CStr(ParentNode.DataKey)), DataView)
            Dim i As Integer

            Dim strName As String
            Dim tmpKey As String
            Dim DataKey As String
            For i = 0 To dataview.Count - 1
                strName = dataview(i).Row("名称").ToString
                tmpKey = dataview(i).Row("OneselfID").ToString
                DataKey = dataview(i).Row("OneselfID").ToString
                tmpNode = ParentNode.Nodes.Add(tmpKey, strName)
                tmpNode.DataKey = DataKey

            Next

        End If

    End Sub
    '获取用户试题分类数据
    Private Function GetDataView(ByVal OneselfID As String, ByVal FatherID As String) As Object
        ' vbNullString comparison treats Nothing and "" alike; with both arguments empty the
        ' caller gets Nothing instead of a view.
        If OneselfID = vbNullString And FatherID = vbNullString Then
            MsgBox("参数错误!!")
            Return Nothing

        End If
        Dim Ds As New System.Data.DataSet
        Dim DataView As New DataView
        ' The table's DefaultView itself is returned with a new RowFilter, so every call
        ' re-filters one shared view and a view obtained earlier shows the newest filter. A
        ' non-empty OneselfID wins and selects that single row; otherwise FatherID selects the
        ' children.
        DataView = Me.ExamSystemDataSet.Tables("用户试题分类").DefaultView
        If OneselfID = vbNullString Then
            DataView.RowFilter = "FatherID='" & FatherID & "'"
        Else
            DataView.RowFilter = "OneselfID='" & OneselfID & "'"
        End If
        Return DataView
    End Function

    ''' <summary>
    ''' Fills the table, then binds the five editors to the binding source's current row, so
    ''' changing its Position in AfterActivate changes what they show and typing in them edits that
    ''' row. Runs once, from Load.
    ''' </summary>
    Private Sub Get用户试题分类()
        '填充
        Me.用户试题分类TableAdapter.Fill(Me.ExamSystemDataSet.用户试题分类)
        '绑定
        用户试题分类BindingSource.DataSource = Me.ExamSystemDataSet
        用户试题分类BindingSource.DataMember = "用户试题分类"

        UltraTextEditor名称.DataBindings.Add("text", 用户试题分类BindingSource, "名称")
        UltraComboEditor状态.DataBindings.Add("text", 用户试题分类BindingSource, "状态")
        UltraComboEditor试题资料.DataBindings.Add("text", 用户试题分类BindingSource, "试题资料")
        UltraNumericEditor排序.DataBindings.Add("Value", 用户试题分类BindingSource, "排序")
        UltraTextEditor备注.DataBindings.Add("text", 用户试题分类BindingSource, "备注")
 
    End Sub
#End Region
#Region "按钮操作"
    Private Sub UltraButton新建下级_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton新建下级.Click
        Add分类TF = True
        Dim view As New DataView
        Dim strNumber As String = Nothing
        view = CType(GetDataView(Nothing, 分类OneselfID), DataView)
        ' The sibling count is the first suffix tried, and it rises until no row has that ID.
        ' Example: parent "01" with children "0100" and "0101" gives count 2, so "0102" is tried;
        ' if that exists, "0103" follows. From 10 upward no zero is added, so the suffix is "10".
        Dim intNumber As Integer = view.Count
        While True
            strNumber = intNumber.ToString
            If strNumber.Length < 2 Then strNumber = "0" + strNumber
            view = CType(GetDataView(分类OneselfID + strNumber, Nothing), DataView)
            Dim Num As Integer = view.Count
            If Num = 0 Then Exit While
            intNumber += 1

        End While

        ' Reloads the active node's parent level (or all roots at depth 0), which recreates the
        ' active node so its new child appears when it is next expanded.
        Add分类(分类OneselfID + strNumber, 分类OneselfID)
        If NodeLevel = 0 Then
            LoadNodes(Nothing, False)
        Else
            LoadNodes(EXpParentNode(NodeLevel - 1), False)
        End If
    End Sub

    Private Sub UltraButton新建同级_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton新建同级.Click
        ' Name, remark and sort order come from the editors, which show the active row, and all
        ' three must be filled before a sibling is added.
        If UltraTextEditor名称.Text = vbNullString Or UltraTextEditor备注.Text = vbNullString Or UltraNumericEditor排序.Value = Nothing Then
            UltraLabelError.Text = "你的输入不正确，请重新输入！！"
        Else
            Dim view As New DataView
            Dim strNumber As String = Nothing
            view = CType(GetDataView(Nothing, 分类FatherID), DataView)
            Dim intNumber As Integer = view.Count
            While True
                strNumber = intNumber.ToString
                If strNumber.Length < 2 Then strNumber = "0" + strNumber
                view = CType(GetDataView(分类FatherID + strNumber, Nothing), DataView)
                Dim Num As Integer = view.Count
                If Num = 0 Then Exit While
                intNumber += 1

            End While

            ' The new sibling shares the active node's FatherID, and its ID is that parent ID plus
            ' the first free suffix, found as in 新建下级.
            Add分类(分类FatherID + strNumber, 分类FatherID)
            LoadNodes(EXpParentNode(NodeLevel - 1), False)
        End If
    End Sub
    Private Sub Add分类(ByVal OneselfID As String, ByVal FatherID As String)

        ' Values go in the table's column order; apart from the new ID and FatherID they are fixed
        ' defaults plus the current user's ID, user name and name and the formatted current time,
        ' stamped more than once.
        Dim rows As DataRowCollection = Me.ExamSystemDataSet.Tables("用户试题分类").Rows
        rows.Add(OneselfID, _
                 "新分类", _
                 "无", _
                 FatherID, _
                 0, _
                 Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"), _
                 "有效", _
                 "共用", _
                 "", _
                 "", _
                 0, _
                 "通过", _
                 ConnstrUserStr.用户表.Rows(0)("OneselfID"), _
                 ConnstrUserStr.用户表.Rows(0)("用户名"), _
                 ConnstrUserStr.用户表.Rows(0)("姓名"), _
                 Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"), _
                 ConnstrUserStr.用户表.Rows(0)("OneselfID"), _
                 ConnstrUserStr.用户表.Rows(0)("用户名"), _
                 ConnstrUserStr.用户表.Rows(0)("姓名"), _
                 Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"))
        '定位
        Me.用户试题分类BindingSource.EndEdit()
        ' EndEdit commits any pending edit, and MoveLast moves the bound editors to the last row
        ' in the binding source's order so the user can name the new row straight away.
        Me.用户试题分类BindingSource.MoveLast()

    End Sub

    Private Sub UltraButton册除分类_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton册除分类.Click
        Dim view As New DataView
        ' A category that still has any child row (FatherID equal to its ID) is refused, so
        ' deletion works from the leaves upward.
        view = CType(GetDataView(Nothing, 分类OneselfID), DataView)
        Dim intnum As Integer = view.Count
        If intnum > 0 Then
            UltraLabelError.Text = "要删除本级分级，请先删除下级分类！！"
            Exit Sub
        End If
        Dim Row As ExamSystemDataSet.用户试题分类Row = _
            Me.ExamSystemDataSet.用户试题分类.FindByOneselfID(分类OneselfID)
        If Row Is Nothing Then Exit Sub
        ' Delete only marks the row; the database loses it when the exit button calls Update, and
        ' until then the row no longer passes the view filters that LoadNodes uses.
        Row.Delete()
        '定位
        Me.用户试题分类BindingSource.EndEdit()
        If NodeLevel = 0 Then
            LoadNodes(Nothing, False)
        Else
            LoadNodes(EXpParentNode(NodeLevel - 1), False)
        End If
    End Sub

    Private Sub UltraButton退出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton退出.Click
        Try
            ' Validate and EndEdit push any pending editor value into the row before Update sends
            ' the inserts, updates and deletes; AcceptChanges afterwards marks them as saved.
            Me.Validate()
            Me.用户试题分类BindingSource.EndEdit()
            Me.用户试题分类TableAdapter.Update(Me.ExamSystemDataSet.Tables("用户试题分类"))
            ExamSystemDataSet.AcceptChanges()
            MsgBox("更新完毕!!")
        Catch ex As Exception
            ' On failure the exception text is written to ExamSystemError.txt with the form
            ' caption, the dataset keeps its pending changes and the form stays open.
            ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
            MsgBox("更新失败!!")
            Exit Sub
        End Try

        ' The form closes only when the update succeeded.
        Me.Close()
    End Sub
#End Region

#Region "控件事件" '联动
    Private Sub UltraTree_AfterActivate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles UltraTree.AfterActivate
        Add分类TF = False
        ' Stores this node at its depth; className reads ClassIfication entries 0 to NodeLevel,
        ' and other handlers use EXpParentNode(NodeLevel - 1) as this node's parent.
        NodeLevel = e.TreeNode.Level
        EXpParentNode(NodeLevel) = e.TreeNode
        ClassIfication(NodeLevel) = e.TreeNode.Text

        className(NodeLevel)

        分类OneselfID = e.TreeNode.Key
        Dim view As New DataView
        ' The node Key equals OneselfID, so this filter finds the active row, whose FatherID is
        ' then kept for 新建同级.
        view = CType(GetDataView(分类OneselfID, Nothing), DataView)
        分类FatherID = view(0).Row("FatherID").ToString
        ' Mid takes the fourth character of 权限 and late binding compares it as a number; a node at
        ' depth d is editable when that digit is below d + 2. Example: digit "3" fails at depths 0
        ' and 1 (3 < 2 and 3 < 3 are false) and passes from depth 2 on.
        Select Case e.TreeNode.Level
            Case 0
                If Mid(ConnstrUserStr.用户表.Rows(0)("权限"), 4, 1) < 2 Then
                    UltraButton新建下级.Enabled = True
                    UltraButton册除分类.Enabled = True
                    UltraTextEditor名称.Enabled = True
                    UltraComboEditor状态.Enabled = True
                    UltraComboEditor试题资料.Enabled = True
                    UltraNumericEditor排序.Enabled = True
                    UltraTextEditor备注.Enabled = True
                Else
                    UltraTextEditor名称.Enabled = False
                    UltraComboEditor状态.Enabled = False
                    UltraComboEditor试题资料.Enabled = False
                    UltraNumericEditor排序.Enabled = False
                    UltraTextEditor备注.Enabled = False
                    UltraButton新建下级.Enabled = False
                    UltraButton册除分类.Enabled = False
                End If

            Case 1
                If Mid(ConnstrUserStr.用户表.Rows(0)("权限"), 4, 1) < 3 Then
                    UltraButton新建下级.Enabled = True
                    UltraButton册除分类.Enabled = True
                    UltraTextEditor名称.Enabled = True
                    UltraComboEditor状态.Enabled = True
                    UltraComboEditor试题资料.Enabled = True
                    UltraNumericEditor排序.Enabled = True
                    UltraTextEditor备注.Enabled = True
                Else
                    UltraTextEditor名称.Enabled = False
                    UltraComboEditor状态.Enabled = False
                    UltraComboEditor试题资料.Enabled = False
                    UltraNumericEditor排序.Enabled = False
                    UltraTextEditor备注.Enabled = False
                    UltraButton新建下级.Enabled = False
                    UltraButton册除分类.Enabled = False
                End If
            Case 2
                If Mid(ConnstrUserStr.用户表.Rows(0)("权限"), 4, 1) < 4 Then
                    UltraButton新建下级.Enabled = True
                    UltraButton册除分类.Enabled = True
                    UltraTextEditor名称.Enabled = True
                    UltraComboEditor状态.Enabled = True
                    UltraComboEditor试题资料.Enabled = True
                    UltraNumericEditor排序.Enabled = True
                    UltraTextEditor备注.Enabled = True
                Else
                    UltraTextEditor名称.Enabled = False
                    UltraComboEditor状态.Enabled = False
                    UltraComboEditor试题资料.Enabled = False
                    UltraNumericEditor排序.Enabled = False
                    UltraTextEditor备注.Enabled = False
                    UltraButton新建下级.Enabled = False
                    UltraButton册除分类.Enabled = False
                End If
            Case 3
                If Mid(ConnstrUserStr.用户表.Rows(0)("权限"), 4, 1) < 5 Then
                    UltraButton新建下级.Enabled = True
                    UltraButton册除分类.Enabled = True
                    UltraTextEditor名称.Enabled = True
                    UltraComboEditor状态.Enabled = True
                    UltraComboEditor试题资料.Enabled = True
                    UltraNumericEditor排序.Enabled = True
                    UltraTextEditor备注.Enabled = True
                Else
                    UltraTextEditor名称.Enabled = False
                    UltraComboEditor状态.Enabled = False
                    UltraComboEditor试题资料.Enabled = False
                    UltraNumericEditor排序.Enabled = False
                    UltraTextEditor备注.Enabled = False
                    UltraButton新建下级.Enabled = False
                    UltraButton册除分类.Enabled = False
                End If
            Case 4
                If Mid(ConnstrUserStr.用户表.Rows(0)("权限"), 4, 1) < 6 Then
                    UltraButton新建下级.Enabled = True
                    UltraButton册除分类.Enabled = True
                    UltraTextEditor名称.Enabled = True
                    UltraComboEditor状态.Enabled = True
                    UltraComboEditor试题资料.Enabled = True
                    UltraNumericEditor排序.Enabled = True
                    UltraTextEditor备注.Enabled = True
                Else
                    UltraTextEditor名称.Enabled = False
                    UltraComboEditor状态.Enabled = False
                    UltraComboEditor试题资料.Enabled = False
                    UltraNumericEditor排序.Enabled = False
                    UltraTextEditor备注.Enabled = False
                    UltraButton新建下级.Enabled = False
                    UltraButton册除分类.Enabled = False
                End If
            ' Levels past 4 follow the same rule: the digit against the level plus 2.
            Case Else
                Dim CanEdit As Boolean = Mid(ConnstrUserStr.用户表.Rows(0)("权限"), 4, 1) < e.TreeNode.Level + 2
                UltraButton新建下级.Enabled = CanEdit
                UltraButton册除分类.Enabled = CanEdit
                UltraTextEditor名称.Enabled = CanEdit
                UltraComboEditor状态.Enabled = CanEdit
                UltraComboEditor试题资料.Enabled = CanEdit
                UltraNumericEditor排序.Enabled = CanEdit
                UltraTextEditor备注.Enabled = CanEdit
        End Select
        ' Moves the bound editors to the active node's row so they show and edit this category.
        Dim Position As Integer = Me.用户试题分类BindingSource.Find("OneselfID", 分类OneselfID)
        Me.用户试题分类BindingSource.Position = Position
        Me.用户试题分类BindingSource.EndEdit()
    End Sub

    Private Sub UltraTree_AfterSelect(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles UltraTree.AfterSelect

    End Sub

    Private Sub UltraTree_BeforeExpand(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.CancelableNodeEventArgs) Handles UltraTree.BeforeExpand
        ' Rebuilds this node's children from the table on every expand, so rows added or deleted
        ' since then are reflected; if it is also the active node, its ID and parent ID are
        ' refreshed.
        LoadNodes(e.TreeNode, False)
        If e.TreeNode Is UltraTree.ActiveNode Then
            分类OneselfID = e.TreeNode.Key
            Dim view As New DataView
            view = CType(GetDataView(分类OneselfID, Nothing), DataView)
            分类FatherID = view(0).Row("FatherID").ToString
        End If

    End Sub

    ''' <summary>
    ''' Builds the group box caption from ClassIfication(0) through ClassIfication(Level). Example:
    ''' Level 1 with entries A and B gives "试题分类:&gt;&gt;A&gt;&gt;B".
    ''' </summary>
    Private Sub className(ByVal Level As Integer)
        Dim i As Integer = 0
        UltraGroupBox分类.Text = "试题分类:"
        While i <= Level
            UltraGroupBox分类.Text = UltraGroupBox分类.Text + ">>" + ClassIfication(i)
            i += 1
        End While
    End Sub
#End Region
    ''' <summary>
    ''' Commits the edited name and reloads a level so the tree shows it: after 新建下级 the node stored
    ''' at the active depth has its children reloaded, otherwise the active node's parent level is
    ''' reloaded; at depth 0 the roots are reloaded in both cases.
    ''' </summary>
    Private Sub UltraTextEditor名称_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraTextEditor名称.Leave
        Me.用户试题分类BindingSource.EndEdit()
        If Add分类TF = True Then
            If NodeLevel = 0 Then
                LoadNodes(Nothing, False)
            Else
                LoadNodes(EXpParentNode(NodeLevel), False)
            End If
        Else
            If NodeLevel = 0 Then
                LoadNodes(Nothing, False)
            Else
                LoadNodes(EXpParentNode(NodeLevel - 1), False)
            End If
        End If
    End Sub
End Class
