''' <summary>
''' A form that lets the current user edit a tree of their own categories, kept in the 用户分类 table of
''' a local dataset. Load opens the data service context, fills the table with rows for the user in
''' 用户表 row 0, binds the name editor to the 分类 column and builds the root level of the tree.
''' Activating a node stores its level, key and node in shared fields (NodeLevel, 分类OneselfID,
''' EXpParentNode). The add, delete and rename handlers read those fields, so they only act
''' correctly after a node has been activated. Changes stay in the dataset until 退出 writes them
''' through the table adapter, and 下载分类 pulls the user's categories from the service on a separate
''' thread.
''' </summary>
Public Class 用户分类管理

    Public ConnstrUserStr As New Variables.ExamSystemConnUser
    ''' <summary>
    ''' Indexed by tree level: the text of the last node activated at each level, which className
    ''' joins into the breadcrumb.
    ''' </summary>
    Private ClassIfication(20) As String
    ''' <summary>
    ''' EXpParentNode(level) is the last node activated at that level; add and rename reload
    ''' EXpParentNode(NodeLevel), and delete reloads EXpParentNode(NodeLevel - 1).
    ''' </summary>
    Private EXpParentNode(10) As Infragistics.Win.UltraWinTree.UltraTreeNode
    ''' <summary>
    ''' Key of the active node, which is its row's OneselfID; it becomes the FatherID of new
    ''' children and is the row that delete removes.
    ''' </summary>
    Private 分类OneselfID As String
    Private 分类FatherID As String
    Private NodeLevel As Integer
    Private ExamSystemThread As System.Threading.Thread
    Private ExamSystemDataSet As New DataUpdate.ExamSystemDataSet
    Private 用户分类TableAdapter As New DataUpdate.ExamSystemDataSetTableAdapters.用户分类TableAdapter
    Private 用户分类BindingSource As New BindingSource
    Dim ServicContext As Dataset.LoginService.ServiceExamSystemEntities

    Private Sub 用户分类管理_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ServicContext = New Dataset.LoginService.ServiceExamSystemEntities(New Uri(ConnstrUserStr.LoginsvcUri))
        ServicContext.Credentials = ConnstrUserStr.meNetworkCredential
        ' Download用户分类 runs on its own thread and writes UltraLabelInfor directly, which this
        ' setting allows without the cross-thread check.
        CheckForIllegalCrossThreadCalls = False
        InitializeUI()
        Get用户分类()
        ' Only rows with FatherID '0' are loaded as roots here; deeper levels load when a node
        ' expands.
        LoadNodes(Nothing, False)

        ' Stays off until AfterActivate has set NodeLevel and 分类OneselfID, which adding a child
        ' needs.
        UltraButton新建下级.Enabled = False

    End Sub
    Private Sub InitializeUI()

        With Me.UltraTree
            With .Appearances
                .Add("中学").Image = 0
                With .Add("年级")
                    .Image = 1
                    .ForeColor = Color.SeaGreen
                End With


                With .Add("科目")
                    .Image = 2
                    .ForeColor = Color.CornflowerBlue
                End With
                With .Add("版本")
                    .Image = 3
                    .ForeColor = Color.CornflowerBlue
                End With
                With .Add("试卷")
                    .Image = 4
                    .ForeColor = Color.CornflowerBlue
                End With
            End With
            ' Levels 0 and 1 show an expansion indicator before their children exist, so
            ' BeforeExpand can load them on demand.
            With .NodeLevelOverrides(0)
                .ShowExpansionIndicator = Infragistics.Win.UltraWinTree.ShowExpansionIndicator.CheckOnExpand
                .NodeDoubleClickAction = Infragistics.Win.UltraWinTree.NodeDoubleClickAction.ToggleExpansion

                .NodeAppearance = Me.UltraTree.Appearances("中学")
                .SelectedNodeAppearance.BackColor = Color.Transparent
                .SelectedNodeAppearance.ForeColor = Color.Black
            End With
            With .NodeLevelOverrides(1)
                .ShowExpansionIndicator = Infragistics.Win.UltraWinTree.ShowExpansionIndicator.CheckOnExpand
                .NodeDoubleClickAction = Infragistics.Win.UltraWinTree.NodeDoubleClickAction.ToggleExpansion
                .NodeAppearance = Me.UltraTree.Appearances("年级")

            End With
            With .NodeLevelOverrides(2)
                .NodeAppearance = Me.UltraTree.Appearances("科目")
            End With
            With .NodeLevelOverrides(3)
                .NodeAppearance = Me.UltraTree.Appearances("版本")

            End With
            With .NodeLevelOverrides(4)
                .NodeAppearance = Me.UltraTree.Appearances("试卷")

            End With
        End With

    End Sub
    Private Sub LoadNodes(ByVal ParentNode As Infragistics.Win.UltraWinTree.UltraTreeNode, ByVal AddKey As Boolean)
        Dim ChildNode As Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim ChildView As New DataView
        Dim k As Integer
        Dim 知识分类描述 As String
        Dim 知识分类DataKey As String
        Dim OneselfID As String
        If ParentNode Is Nothing Then
            'new custom code before adding root nodes
            Me.UltraTree.Nodes.Clear()
            ' The root filter ignores 类别, while child levels are filtered by the selected 类别.
            ChildView = [Function].ExamSystemDV.GetDataView("FatherID='0'", "用户分类", ExamSystemDataSet, "DS")

            For k = 0 To ChildView.Count - 1
                知识分类描述 = ChildView.Item(k).Row.Item("分类").ToString
                知识分类DataKey = ChildView.Item(k).Row.Item("OneselfID").ToString
                OneselfID = ChildView.Item(k).Row.Item("OneselfID").ToString

                ' Key and DataKey both hold OneselfID: AfterActivate reads Key, and the child
                ' filter reads DataKey.
                ChildNode = UltraTree.Nodes.Add(OneselfID, 知识分类描述)
                ChildNode.DataKey = 知识分类DataKey
            Next
        Else
            'new custom code before adding child nodes
            ParentNode.Nodes.Clear()
            ' Children are rebuilt from the dataset on every call, so rows added, renamed or
            ' deleted locally show up before saving.
            ChildView = [Function].ExamSystemDV.GetDataView("FatherID='" + ParentNode.DataKey + "' and 类别='" + UltraComboEditor类别.Value + "'", "用户分类", ExamSystemDataSet, "DS")

            For k = 0 To ChildView.Count - 1
                知识分类描述 = ChildView.Item(k).Row.Item("分类").ToString
                知识分类DataKey = ChildView.Item(k).Row.Item("OneselfID").ToString
                OneselfID = ChildView.Item(k).Row.Item("OneselfID").ToString

                ChildNode = ParentNode.Nodes.Add(OneselfID, 知识分类描述)
                ChildNode.DataKey = 知识分类DataKey
            Next

        End If
    End Sub
    Private Sub Get用户分类()
        ' Fills only the rows whose user ID matches row 0 of 用户表.
        Me.用户分类TableAdapter.FillBy用户OneselfID(Me.ExamSystemDataSet.用户分类, ConnstrUserStr.用户表.Rows(0).Item("OneselfID"))
        用户分类BindingSource.DataSource = ExamSystemDataSet
        用户分类BindingSource.DataMember = "用户分类"
        ' Typing in the editor changes the row at the binding source's current position, which
        ' AfterActivate moves to the active node.
        Me.UltraTextEditor分类.DataBindings.Add("text", Me.用户分类BindingSource, "分类")
    End Sub

    Private Sub UltraButton新建下级_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraButton新建下级.Click
        Dim i As Integer
        Dim 下级OneselfID As String = ""
        Dim IntNum As String = ""
        Dim ADD用户分类 As New DataView

        ' Tries suffixes 000, 001, 002 … after the user's OneselfID until no row has that ID. For
        ' example, if U1000 and U1001 exist, i reaches 2, "2" is padded to "002", and the new ID
        ' is U1002. From 1000 on, the suffix has four digits.
        Do While (1 = 1)
            IntNum = i.ToString

            Select Case IntNum.Length
                Case Is = 1
                    IntNum = "00" & IntNum
                Case Is = 2
                    IntNum = "0" & IntNum
                Case Is = 3

            End Select
            If IntNum.Length < 2 Then IntNum = "0" & IntNum
            下级OneselfID = ConnstrUserStr.用户表.Rows(0).Item("OneselfID") + IntNum
            If [Function].ExamSystemDV.GetDataViewCount("OneselfID='" + 下级OneselfID + "'", "用户分类", ExamSystemDataSet, "DS") = 0 Then Exit Do
            i = i + 1
        Loop

        ' Values go in column order OneselfID, 分类, 类别, FatherID, 用户OneselfID, so the new row
        ' becomes a child of the active node.
        ExamSystemDataSet.Tables("用户分类").Rows.Add(下级OneselfID, "新分类", UltraComboEditor类别.Text, 分类OneselfID, ConnstrUserStr.用户表.Rows(0).Item("OneselfID"))
        用户分类BindingSource.EndEdit()
        用户分类BindingSource.MoveLast()
        ' Reloads the active node's children so the new "新分类" node appears under it.
        LoadNodes(EXpParentNode(NodeLevel), False)
    End Sub

    Private Sub UltraButton册除分类_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraButton册除分类.Click
        Dim ADD用户分类 As New DataView
        ' Refuses to delete while any row in the table names this node as FatherID, whatever its
        ' 类别, so no child is left orphaned.
        If [Function].ExamSystemDV.GetDataViewCount("FatherID='" + 分类OneselfID + "'", "用户分类", ExamSystemDataSet, "DS") > 0 Then
            MsgBox("要删除本级分级，请先删除下级分类！！")
            Exit Sub

        End If

        ' Delete only marks the row; the database row is removed when 退出 runs Update.
        Dim DelRow As DataUpdate.ExamSystemDataSet.用户分类Row = ExamSystemDataSet.用户分类.FindByOneselfID(分类OneselfID)
        If DelRow Is Nothing Then Exit Sub
        DelRow.Delete()
        用户分类BindingSource.EndEdit()
        ' Reloads the last node activated one level up, which is the parent when the user moved
        ' down the tree. Delete is disabled at level 0, so the index is never negative.
        LoadNodes(EXpParentNode(NodeLevel - 1), False)

    End Sub

    Private Sub UltraButton退出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton退出.Click
        Try
            ' Validate pushes pending editor text into the bound row before it is saved.
            Validate()

            Me.用户分类BindingSource.EndEdit()
            ' Update sends every insert, edit and delete; AcceptChanges then marks all rows
            ' unchanged.
            Me.用户分类TableAdapter.Update(Me.ExamSystemDataSet.Tables("用户分类"))
            Me.ExamSystemDataSet.AcceptChanges()
            MsgBox("更新完毕!!")
        Catch ex As Exception
            ' On failure the error goes to a log file, pending changes remain in the dataset, and
            ' the form stays open.
            [Function].ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
            MsgBox("更新失败!!")
            Exit Sub
        End Try

        ' The form closes only when the save succeeded.
        Me.Close()

    End Sub

    Private Sub UltraTree_AfterActivate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles UltraTree.AfterActivate
        Dim i As Integer
        Dim ADD用户分类 As New DataView
        ' Root nodes can receive children but cannot be renamed or deleted.
        NodeLevel = e.TreeNode.Level

        If NodeLevel = 0 Then
            UltraButton新建下级.Enabled = True
            UltraButton册除分类.Enabled = False
            UltraTextEditor分类.ReadOnly = True

        Else
            UltraButton新建下级.Enabled = True
            UltraButton册除分类.Enabled = True
            UltraTextEditor分类.ReadOnly = False
        End If

        EXpParentNode(NodeLevel) = e.TreeNode
        ClassIfication(NodeLevel) = e.TreeNode.Text
        ' Lower levels of the breadcrumb show whatever was last activated at those levels.
        className(NodeLevel)
        分类OneselfID = e.TreeNode.Key

        ' Item(0) expects exactly the row whose key came from the node.
        ADD用户分类 = [Function].ExamSystemDV.GetDataView("OneselfID='" + 分类OneselfID + "'", "用户分类", ExamSystemDataSet, "DS")
        分类FatherID = ADD用户分类.Item(0).Row.Item("FatherID").ToString

        ' Moves the binding position so the editor shows and edits this node's row.
        i = 用户分类BindingSource.Find("OneselfID", 分类OneselfID)
        用户分类BindingSource.Position = i
        用户分类BindingSource.EndEdit()

    End Sub

    Private Sub UltraTree_AfterSelect(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles UltraTree.AfterSelect

    End Sub

    ''' <summary>
    ''' Children are reloaded on every expansion, not cached.
    ''' </summary>
    Private Sub UltraTree_BeforeExpand(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.CancelableNodeEventArgs) Handles UltraTree.BeforeExpand
        Dim ADD用户分类 As New DataView

        LoadNodes(e.TreeNode, False)
        ' The ID fields are refreshed only when the expanded node is also the active one.
        If e.TreeNode Is UltraTree.ActiveNode Then
            分类OneselfID = e.TreeNode.Key
            ADD用户分类 = [Function].ExamSystemDV.GetDataView("OneselfID='" + 分类OneselfID + "'", "用户分类", ExamSystemDataSet, "DS")
            分类FatherID = ADD用户分类.Item(0).Row.Item("FatherID").ToString
        End If

    End Sub
    Private Sub className(ByVal Level As Integer)
        Dim i As Integer = 0
        ' For example, with ClassIfication holding "中学" and "初一" at level 1, the tile reads
        ' "分类:>>中学>>初一".
        Me.UltraTilePanel2.Tiles("UltraTile1").Text = "分类:"
        Do While i <= Level

            Me.UltraTilePanel2.Tiles("UltraTile1").Text = Me.UltraTilePanel2.Tiles("UltraTile1").Text + ">>" + ClassIfication(i)
            i = i + 1

        Loop
    End Sub

    Private Sub UltraComboEditor类别_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraComboEditor类别.ValueChanged
        ' Rebuilds the tree from the roots; children then load under the new 类别 when nodes are
        ' expanded.
        LoadNodes(Nothing, False)
    End Sub

    Private Sub UltraTextEditor分类_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraTextEditor分类.Leave
        用户分类BindingSource.EndEdit()
        ' EndEdit commits the typed name into the row before the active node's children are
        ' reloaded.
        LoadNodes(EXpParentNode(NodeLevel), False)
    End Sub

    Private Sub UltraButton下载分类_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton下载分类.Click
        ' The download runs off the UI thread in a single-threaded apartment, so the form stays
        ' responsive.
        ExamSystemThread = New Threading.Thread(AddressOf Download用户分类)
        ExamSystemThread.SetApartmentState(Threading.ApartmentState.STA)
        ExamSystemThread.Start()


    End Sub
    Private Sub Download用户分类()
        Dim ADD用户分类 As System.Data.Services.Client.DataServiceCollection(Of Dataset.LoginService.用户分类)
        Dim queryADD用户分类 As IQueryable(Of Dataset.LoginService.用户分类)
        Try
            Me.UltraLabelInfor.Text = "正在下载,请稍候...."
            ' The filter on the user's OneselfID is part of the query, so only that user's
            ' categories are requested.
            queryADD用户分类 = From o In ServicContext.用户分类
                                           Where o.用户OneselfID = ConnstrUserStr.用户表.Rows(0).Item("OneselfID").ToString
                                           Select o
            ' Building the collection runs the query, so network errors surface here and go to the
            ' Catch.
            ADD用户分类 = New System.Data.Services.Client.DataServiceCollection(Of Dataset.LoginService.用户分类)(queryADD用户分类)

            Me.UltraLabelInfor.Text = Me.UltraLabelInfor.Text + vbNewLine + "下载完毕!!"
            For Each Row In ADD用户分类
                Me.UltraLabelInfor.Text = Me.UltraLabelInfor.Text + vbNewLine + "更新" + Row.类别
                ' OneselfID is the table's key. A row already here, loaded at start or by an earlier
                ' download, is not added again.
                If ExamSystemDataSet.用户分类.FindByOneselfID(Row.OneselfID) Is Nothing Then ExamSystemDataSet.Tables("用户分类").Rows.Add(Row.OneselfID, Row.分类, Row.类别, Row.FatherID, Row.用户OneselfID)
            Next
            Me.UltraLabelInfor.Text = Me.UltraLabelInfor.Text + vbNewLine + "更新完毕!!"
            MsgBox("下载完毕!!")
            Me.UltraLabelInfor.Text = ""

        Catch ex As Exception
            ' Every failure, including dataset errors while adding rows, shows this same message.
            MsgBox("网络忙,请重试....!!")
        End Try


    End Sub

End Class
