' Lets the user file a question under one of their own review categories. On load, the current
' user's categories tagged 复习重点 are read into a local data set, and the top-level rows become tree
' roots. Deeper levels are built each time a node expands. Activating a node records its id as the
' chosen category. Confirming then adds one row to 用户复习重点 that links the user, the category and
' the question details held in the public fields, writes it to the database and closes the form.
Imports Infragistics.Win.UltraWinTree
Imports System.Windows.Forms
Imports ExamSystem.Variables
Imports ExamSystem.DataUpdate
Imports ExamSystem.DataUpdate.ExamSystemDataSetTableAdapters
Imports System.Data.SqlClient
Imports System.Math
Imports ExamSystem.DataUpdate.ExamSystemDataSet
Imports System.Data.SqlServerCe
Imports ExamSystem.Function
Public Class 选取分类
    ''' <summary>
    ''' The first 用户表 row of this object supplies the user id for the category query, the prefix of
    ''' the new id and a column of the saved row, so every one of those uses assumes that row
    ''' exists.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystemConnUser
    ''' <summary>
    ''' Question details supplied from outside and copied unchanged into the saved row; nothing in
    ''' this class assigns them.
    ''' </summary>
    Public 用户试题库, 试题标题, 试题OneselfID As String
    ''' <summary>
    ''' The chosen category id. It equals the activated node's Key, which LoadNodes sets to the
    ''' row's OneselfID.
    ''' </summary>
    Private 分类OneselfID As String
    Private ExamSystemDataSet As New ExamSystemDataSet
    Private 用户分类TableAdapter As New 用户分类TableAdapter
    Private 用户分类BindingSource As New BindingSource
    Private 用户复习重点TableAdapter As New 用户复习重点TableAdapter
    Private 用户复习重点BindingSource As New BindingSource

    Private Sub 选取分类_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        分类OneselfID = Nothing
        InitializeUI()
        ' The table must be filled before LoadNodes runs, because its views read from
        ' ExamSystemDataSet.
        Get用户分类()

        LoadNodes(Nothing, False)
    End Sub


    ''' <summary>
    ''' Styles nodes by depth: levels 0 to 4 each get a named appearance whose Image is an index
    ''' into the tree's image list. Levels below 4 get no override here.
    ''' </summary>
    Private Sub InitializeUI()
        With Me.UltraTree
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
            End With
            With .NodeLevelOverrides(0)
                ' CheckOnExpand shows an expander until the node is first expanded. This lets
                ' roots and second-level nodes look expandable before BeforeExpand has loaded
                ' their children.
                .ShowExpansionIndicator = ShowExpansionIndicator.CheckOnExpand
                .NodeDoubleClickAction = NodeDoubleClickAction.ToggleExpansion

                .NodeAppearance = UltraTree.Appearances("中学")
                .SelectedNodeAppearance.BackColor = Color.Transparent
                .SelectedNodeAppearance.ForeColor = Color.Black
            End With
            With .NodeLevelOverrides(1)
                .ShowExpansionIndicator = ShowExpansionIndicator.CheckOnExpand
                .NodeDoubleClickAction = NodeDoubleClickAction.ToggleExpansion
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
    ''' Rebuilds one level from the filled 用户分类 table. With no parent, it clears the whole tree and
    ''' adds the rows whose FatherID is '0' as roots. Otherwise it clears the parent's children and
    ''' adds the rows whose FatherID equals the parent's DataKey. Key and DataKey both hold
    ''' OneselfID, which links each node to its children. For example, expanding a node with DataKey
    ''' 'A1' adds every row with FatherID 'A1'.
    ''' </summary>
    Private Sub LoadNodes(ByVal ParentNode As UltraTreeNode, ByVal AddKey As Boolean)
        Dim _UltraBranchNode1 As UltraTreeNode
        Dim i As Integer

        Dim q, value, key As String

        Dim _DataView As New DataView

        If ParentNode Is Nothing Then

            UltraTree.Nodes.Clear()

            _DataView = ExamSystemDV.GetDataView("FatherID='0'", "用户分类", ExamSystemDataSet, "DS")
            For i = 0 To _DataView.Count - 1
                value = _DataView.Item(i).Row.Item("分类").ToString
                key = _DataView.Item(i).Row.Item("OneselfID").ToString
                q = _DataView.Item(i).Row.Item("OneselfID").ToString
                _UltraBranchNode1 = UltraTree.Nodes.Add(key, value)
                _UltraBranchNode1.DataKey = q
            Next
        Else
            ParentNode.Nodes.Clear()
            _DataView = ExamSystemDV.GetDataView("FatherID='" + ParentNode.DataKey + "'", "用户分类", ExamSystemDataSet, "DS")
            For i = 0 To _DataView.Count - 1
                value = _DataView.Item(i).Row.Item("分类").ToString
                key = _DataView.Item(i).Row.Item("OneselfID").ToString
                q = _DataView.Item(i).Row.Item("OneselfID").ToString
                _UltraBranchNode1 = ParentNode.Nodes.Add(key, value)
                _UltraBranchNode1.DataKey = q
            Next
        End If
    End Sub


    '加载用户分类
    Private Sub Get用户分类()
        用户分类TableAdapter.FillBy用户OneselfID类别(ExamSystemDataSet.用户分类, ConnstrUserStr.用户表.Rows(0).Item("OneselfID"), "复习重点")

        用户分类BindingSource.DataSource = ExamSystemDataSet
        用户分类BindingSource.DataMember = "用户分类"
    End Sub


    ''' <summary>
    ''' Activation, not selection, is what sets the chosen category.
    ''' </summary>
    Private Sub UltraTree_AfterActivate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles UltraTree.AfterActivate
        分类OneselfID = e.TreeNode.Key
    End Sub

    Private Sub UltraTree_AfterSelect(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles UltraTree.AfterSelect

    End Sub
    ''' <summary>
    ''' Children are rebuilt on every expand; expanding the active node keeps it the chosen
    ''' category, expanding another node does not choose it.
    ''' </summary>
    Private Sub UltraTree_BeforeExpand(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTree.CancelableNodeEventArgs) Handles UltraTree.BeforeExpand
        LoadNodes(e.TreeNode, False)
        If e.TreeNode Is UltraTree.ActiveNode Then 分类OneselfID = e.TreeNode.Key
    End Sub

    Private Sub UltraButton确认_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton确认.Click
        ' 分类OneselfID stays Nothing until a node is activated, so confirming without a
        ' choice saves nothing.
        If 分类OneselfID = Nothing Then
            MsgBox("请选取分类!!")
            Exit Sub
        End If

        Dim vid As String

        vid = ""
        ' Repeats building a candidate id from the user's OneselfID followed by the
        ' GetTimeOneself(10) result, until ScalarQueryOneselfID returns less than 1 for it.
        Do While True
            vid = ConnstrUserStr.用户表.Rows(0).Item("OneselfID") + ExamSystemStr.GetTimeOneself(10)

            If 用户复习重点TableAdapter.ScalarQueryOneselfID(vid) < 1 Then
                Exit Do
            End If
        Loop

        ' Values are positional and must follow the column order of 用户复习重点. The second column is
        ' left empty, and the date is passed as text in yyyy-MM-dd HH:mm:ss form.
        Me.ExamSystemDataSet.Tables("用户复习重点").Rows.Add(vid, "", ConnstrUserStr.用户表.Rows(0).Item("OneselfID"), 分类OneselfID, 用户试题库, 试题标题, 试题OneselfID, Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"))

        Me.Validate()
        Me.用户复习重点BindingSource.EndEdit()
        ' This table is never filled, so the added row is the only pending change and Update
        ' inserts just that row. AcceptChanges afterwards marks the local data unchanged.
        Me.用户复习重点TableAdapter.Update(CType(Me.ExamSystemDataSet.Tables("用户复习重点"), 用户复习重点DataTable))
        Me.ExamSystemDataSet.AcceptChanges()
        MsgBox("添加成功!!")

        Close()
    End Sub

    ''' <summary>
    ''' Closes the form without saving anything.
    ''' </summary>
    Private Sub UltraButton退出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton退出.Click
        Close()
    End Sub
End Class
