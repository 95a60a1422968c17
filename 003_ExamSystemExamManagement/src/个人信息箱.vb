' Runs a personal message box form: it loads the current user's message categories into a lazily
' expanded tree, loads the messages the user sent or received into one local table, and shows them
' in an inbox grid and a sent grid. Activating a tree node filters the inbox to that category, and
' selecting a grid row copies its fields into the editors and remembers its ID for the delete
' buttons. Receiving runs on a separate STA thread that reads the data service and hands new rows
' to the form's thread through Invoke. Sending and deleting change SystemDataSet and write the
' whole table back through 个人收发信息TableAdapter. Load must fill 用户分类 before LoadNodes reads it.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTree
Imports System.Threading

Public Class 个人信息箱

    ''' <summary>
    ''' Every query and filter here keys on 用户表.Rows(0)("OneselfID"), so that table must hold at
    ''' least one row before the form loads.
    ''' </summary>
    Public ConnstrUserStr As New Variables.ExamSystemConnUser              '数据库连接实体

    ''' <summary>
    ''' Holds the text of the last node activated at each tree level; className joins entries 0
    ''' through the current level, so entries from earlier activations at those levels stay in the
    ''' path.
    ''' </summary>
    Dim ClassIfication(20) As String
    Dim EXpParentNode(10) As UltraTreeNode
    Dim NodeLevel As Integer

    ''' <summary>
    ''' Key of the active category node, used by the inbox filter and after a received-message
    ''' delete.
    ''' </summary>
    Dim 分类OneselfID As String
    ''' <summary>
    ''' ID of the last row selected in either grid; both delete buttons look up this value.
    ''' </summary>
    Dim 个人收发信息OneselfID As String
    Dim ExamSystemThread As Thread                                                    '创建线程

    '数据集变量
    Dim SystemDataSet As New DataUpdate.ExamSystemDataSet
    Dim 用户分类TableAdapter As New DataUpdate.ExamSystemDataSetTableAdapters.用户分类TableAdapter
    Dim 用户分类BindingSource As New BindingSource
    ''' <summary>
    ''' Used both to fill the table and, in send and both deletes, to write every pending change in
    ''' it back.
    ''' </summary>
    Dim 个人收发信息TableAdapter As New DataUpdate.ExamSystemDataSetTableAdapters.个人收发信息TableAdapter
    Dim 个人收发信息BindingSource As New BindingSource

    '数据服务
    Private ServicContext As Dataset.LoginService.ServiceExamSystemEntities


    Private Sub 个人信息箱_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        '设置数据服务用户名和密码
        ServicContext = New Dataset.LoginService.ServiceExamSystemEntities(New Uri(ConnstrUserStr.LoginsvcUri))
        ' These credentials go with every request DownloadEmail makes through ServicContext.
        ServicContext.Credentials = ConnstrUserStr.meNetworkCredential
        ' DownloadEmail runs on its own thread and shows its message boxes from there; the rows it
        ' adds to the dataset the grids read are handed to the form's thread.
        CheckForIllegalCrossThreadCalls = False

        '初始化界面UI
        InitializeUI()

        '加载用户分类
        Get用户分类()

        '加载所有用户分类节点
        LoadNodes(Nothing, False)

        '加载个人收发信息
        Get个人收发信息()
        '显示个人发送信息
        UltraGrid已发信息.DataSource = [Function].ExamSystemDV.GetDataView("用户发送OneselfID='" + ConnstrUserStr.用户表.Rows(0)("OneselfID") + "'", "个人收发信息", SystemDataSet, "DS")
    End Sub

    '初始化界面
    Private Sub InitializeUI()

        ' One named appearance per tree level; each Image value is an index into the tree's image
        ' list, and NodeLevelOverrides below assigns one appearance to each level.
        With UltraTree.Appearances
            .Add("中学")
            With .Item("中学")
                .Image = 0
            End With
            .Add("年级")
            With .Item("年级")
                .Image = 1
                .ForeColor = System.Drawing.Color.SeaGreen
            End With
            .Add("科目")
            With .Item("科目")
                .Image = 2
                .ForeColor = System.Drawing.Color.CornflowerBlue
            End With
            .Add("版本")
            With .Item("版本")
                .Image = 3
                .ForeColor = System.Drawing.Color.CornflowerBlue
            End With
            .Add("试卷")
            With .Item("试卷")
                .Image = 4
                .ForeColor = System.Drawing.Color.CornflowerBlue
            End With

        End With

        '设置关系的属性
        With UltraTree.NodeLevelOverrides(0)
            '绝对的第一级
            .ShowExpansionIndicator = ShowExpansionIndicator.CheckOnExpand
            ' CheckOnExpand shows an indicator on level 0 and 1 nodes before their children exist;
            ' BeforeExpand then loads them, and the indicator goes away if none are found.
            .NodeDoubleClickAction = NodeDoubleClickAction.ToggleExpansion

            .NodeAppearance = UltraTree.Appearances("中学")
            '选中时的颜色
            .SelectedNodeAppearance.BackColor = Color.Transparent
            .SelectedNodeAppearance.ForeColor = Color.Black

        End With

        With UltraTree.NodeLevelOverrides(1)
            '绝对的第二级
            .ShowExpansionIndicator = ShowExpansionIndicator.CheckOnExpand
            .NodeDoubleClickAction = NodeDoubleClickAction.ToggleExpansion
            .NodeAppearance = UltraTree.Appearances("年级")
        End With

        ' Levels 2 to 4 only take an appearance and keep the tree's default indicator and
        ' double-click behaviour.
        With UltraTree.NodeLevelOverrides(2)
            '绝对的第三级
            .NodeAppearance = UltraTree.Appearances("科目")

        End With

        With UltraTree.NodeLevelOverrides(3)
            '绝对的第四级
            .NodeAppearance = UltraTree.Appearances("版本")

        End With

        With UltraTree.NodeLevelOverrides(4)
            '绝对的第五级
            .NodeAppearance = UltraTree.Appearances("试卷")

        End With

    End Sub

    '加载用户分类节点树
    Private Sub LoadNodes(ByVal ParentNode As UltraTreeNode, ByVal AddKey As Boolean)

        ' Both branches read the 用户分类 rows already in SystemDataSet and add one node per row, with
        ' Key and DataKey both set to its OneselfID; children are the rows whose FatherID equals
        ' the parent's DataKey, and roots have FatherID '0'.
        Dim Node As UltraTreeNode

        Dim ClassNameStr As String
        Dim ClassOneselfIDStr As String
        Dim DataKeyStr As String
        Dim i As Integer
        Dim dv As New DataView

        '如果父节点参数为空,说明这是第一次加载节点,从根目录设置
        If ParentNode Is Nothing Then

            ' Clearing first means a reload replaces nodes instead of adding duplicate keys.
            UltraTree.Nodes.Clear()

            '取得子节点数据
            dv = [Function].ExamSystemDV.GetDataView("FatherID='0'", "用户分类", SystemDataSet, "DS")

            ' Example: rows A (FatherID '0') and B (FatherID 'A') give only A here; expanding A
            ' later runs the else branch with FatherID='A' and adds B under it.
            For i = 0 To dv.Count - 1

                ClassNameStr = dv.Item(i).Row("分类").ToString
                ClassOneselfIDStr = dv.Item(i).Row("OneselfID").ToString
                DataKeyStr = dv.Item(i).Row("OneselfID").ToString

                ' The key becomes 分类OneselfID when the node is activated, which then filters
                ' messages by 用户分类OneselfID.
                Node = UltraTree.Nodes.Add(ClassOneselfIDStr, ClassNameStr)

                Node.DataKey = DataKeyStr

            Next

        Else
            ''如果不要根目录,就从父节点加目录,也是就进行下一层节点的选取
            ParentNode.Nodes.Clear()

            '取得子节点数据
            dv = [Function].ExamSystemDV.GetDataView("FatherID='" & ParentNode.DataKey & "'", "用户分类", SystemDataSet, "DS")

            For i = 0 To dv.Count - 1

                ClassNameStr = dv.Item(i).Row("分类").ToString
                ClassOneselfIDStr = dv.Item(i).Row("OneselfID").ToString
                DataKeyStr = dv.Item(i).Row("OneselfID").ToString

                Node = ParentNode.Nodes.Add(ClassOneselfIDStr, ClassNameStr)

                Node.DataKey = DataKeyStr

            Next

        End If

    End Sub

    '取得个人收发信息
    Private Sub Get个人收发信息()
        个人收发信息TableAdapter.FillBy用户接收OneselfID用户发送OneselfID(SystemDataSet.个人收发信息, "%" + ConnstrUserStr.用户表.Rows(0)("OneselfID") + "%", ConnstrUserStr.用户表.Rows(0)("OneselfID"))
        个人收发信息BindingSource.DataSource = SystemDataSet
        个人收发信息BindingSource.DataMember = "个人收发信息"
        ' The receiver argument is wrapped in % so a receiver field naming several users can
        ' match, and the sender argument is the bare ID; until a node is activated, the inbox grid
        ' shows every loaded row, sent ones included.
        UltraGrid个人收发信息.DataSource = 个人收发信息BindingSource
    End Sub

    '取得用户分类
    Private Sub Get用户分类()
        用户分类TableAdapter.FillBy用户OneselfID类别(SystemDataSet.用户分类, ConnstrUserStr.用户表.Rows(0)("OneselfID"), "个人信息分类")
        用户分类BindingSource.DataSource = SystemDataSet
        用户分类BindingSource.DataMember = "用户分类"
    End Sub

    '退出
    Private Sub UltraButton退出_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton退出.Click
        Me.Close()
    End Sub

    '收信
    Private Sub UltraButton收信_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton收信.Click
        '把线程创建为STA，这样才能操纵WebBrowser()控件
        ExamSystemThread = New Thread(AddressOf DownloadEmail)
        ExamSystemThread.SetApartmentState(ApartmentState.STA)
        ' Start returns at once; DownloadEmail reports success or failure with its own message
        ' box.
        ExamSystemThread.Start()

    End Sub

    '下载邮件
    Private Sub DownloadEmail()
        Try

            ' Becomes a data-service request for rows whose receiver equals the user's ID exactly.
            Dim newQuery = From Predicate As Dataset.LoginService.个人收发信息 In ServicContext.个人收发信息 Where Predicate.用户接收OneselfID = CStr(ConnstrUserStr.用户表.Rows(0)("OneselfID"))
                Select Predicate

            ' Building the collection runs the query and has ServicContext track the loaded
            ' entities, so a change to one is sent by SaveChanges.
            Dim CustCollection As System.Data.Services.Client.DataServiceCollection(Of Dataset.LoginService.个人收发信息) = _
                New System.Data.Services.Client.DataServiceCollection(Of Dataset.LoginService.个人收发信息)(newQuery)

            For Each Cust As Dataset.LoginService.个人收发信息 In CustCollection

                Dim 接收邮箱 As String
                接收邮箱 = Replace(Replace(Cust.用户接收OneselfID, ConnstrUserStr.用户表.Rows(0)("OneselfID"), ""), "、、", "、")

                ' Longer than 5 characters means other receivers remain, so the service row gets
                ' the shortened list; otherwise the service row is left as it is.
                If Len(接收邮箱) > 5 Then
                    Dim newQuery1 = (From cust1 As Dataset.LoginService.个人收发信息 In ServicContext.个人收发信息
                                  Where cust1.OneselfID = Cust.OneselfID).ToList()

                    newQuery1(0).用户接收OneselfID = 接收邮箱
                    ' Sends the change for this message at once, before the next message is
                    ' handled.
                    ServicContext.SaveChanges()
                Else

                End If

                ' The local copy stores only the current user's ID as receiver. That keeps the
                ' exact-match filter on 用户接收OneselfID in UltraTree_AfterActivate matching
                ' downloaded rows. Arguments are positional and must follow the column order of
                ' 个人收发信息. A message that is still on the service and already here from an
                ' earlier receive is not added again. The row is added on the form's thread, where
                ' the grids bound to this table read it.
                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub()
                                                                     If SystemDataSet.个人收发信息.FindByOneselfID(Cust.OneselfID) Is Nothing Then SystemDataSet.Tables("个人收发信息").Rows.Add(Cust.OneselfID, Cust.用户分类OneselfID, Cust.用户发送OneselfID, Cust.发送日期, Cust.标题, Cust.内容, Cust.知识点OneselfID, ConnstrUserStr.用户表.Rows(0)("OneselfID"), Cust.状态, Cust.日期)
                                                                 End Sub))

            Next

            MsgBox("下载完毕!!")
        Catch ex As Exception
            ' Any exception gives this message, and rows already added for earlier messages stay
            ' in SystemDataSet.
            MsgBox("网络忙,请重试....!!")
        End Try

    End Sub

    '从收件箱选中时,显示该条收件信息
    Private Sub UltraGrid个人收发信息_BeforeSelectChange(sender As System.Object, e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid个人收发信息.BeforeSelectChange
        ' With no active row the editors and the remembered ID keep their old values.
        If UltraGrid个人收发信息.ActiveRow Is Nothing Then
        Else
            Dim IndexInt As Integer

            IndexInt = UltraGrid个人收发信息.ActiveRow.Index
            '记住该行信息的OneselfID，以便使用
            个人收发信息OneselfID = UltraGrid个人收发信息.Rows(IndexInt).Cells("OneselfID").Value
            UltraTextEditor标题.Text = UltraGrid个人收发信息.Rows(IndexInt).Cells("标题").Value
            UltraTextEditor内容.Text = UltraGrid个人收发信息.Rows(IndexInt).Cells("内容").Value
            ' The same sender editor is also set by the sent grid handler, so it shows whichever
            ' grid was used last.
            UltraTextEditor发件人.Text = UltraGrid个人收发信息.Rows(IndexInt).Cells("用户发送OneselfID").Value

        End If

    End Sub

    '隐藏收件箱grid列
    Private Sub UltraGrid个人收发信息_InitializeLayout(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid个人收发信息.InitializeLayout
        ' Of the ten columns in 个人收发信息, these eight are hidden, leaving 标题 and 日期; the handler
        ' runs each time DataSource is assigned, so every column named must exist in band 0.
        Me.UltraGrid个人收发信息.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        Me.UltraGrid个人收发信息.DisplayLayout.Bands(0).Columns("用户分类OneselfID").Hidden = True
        Me.UltraGrid个人收发信息.DisplayLayout.Bands(0).Columns("用户发送OneselfID").Hidden = True
        Me.UltraGrid个人收发信息.DisplayLayout.Bands(0).Columns("发送日期").Hidden = True
        Me.UltraGrid个人收发信息.DisplayLayout.Bands(0).Columns("内容").Hidden = True
        Me.UltraGrid个人收发信息.DisplayLayout.Bands(0).Columns("知识点OneselfID").Hidden = True
        Me.UltraGrid个人收发信息.DisplayLayout.Bands(0).Columns("用户接收OneselfID").Hidden = True
        Me.UltraGrid个人收发信息.DisplayLayout.Bands(0).Columns("状态").Hidden = True
    End Sub

    '从发件箱选中时,显示该条发件信息
    Private Sub UltraGrid已发信息_BeforeSelectChange(sender As System.Object, e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid已发信息.BeforeSelectChange
        If UltraGrid已发信息.ActiveRow Is Nothing Then
        Else
            Dim IndexInt As Integer

            IndexInt = UltraGrid已发信息.ActiveRow.Index
            '记住该行信息的OneselfID，以便使用
            个人收发信息OneselfID = UltraGrid已发信息.Rows(IndexInt).Cells("OneselfID").Value
            ' Shows the receiver field as stored, which can be a list of several IDs.
            UltraTextEditor收件人.Text = UltraGrid已发信息.Rows(IndexInt).Cells("用户接收OneselfID").Value
            UltraTextEditor发件标题.Text = UltraGrid已发信息.Rows(IndexInt).Cells("标题").Value
            UltraTextEditor发件内容.Text = UltraGrid已发信息.Rows(IndexInt).Cells("内容").Value
            UltraTextEditor发件人.Text = UltraGrid已发信息.Rows(IndexInt).Cells("用户发送OneselfID").Value

        End If
    End Sub

    '隐藏发件箱grid列
    Private Sub UltraGrid已发信息_InitializeLayout(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid已发信息.InitializeLayout
        ' Hides the same eight columns as the inbox grid.
        Me.UltraGrid已发信息.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        Me.UltraGrid已发信息.DisplayLayout.Bands(0).Columns("用户分类OneselfID").Hidden = True
        Me.UltraGrid已发信息.DisplayLayout.Bands(0).Columns("用户发送OneselfID").Hidden = True
        Me.UltraGrid已发信息.DisplayLayout.Bands(0).Columns("发送日期").Hidden = True
        Me.UltraGrid已发信息.DisplayLayout.Bands(0).Columns("内容").Hidden = True
        Me.UltraGrid已发信息.DisplayLayout.Bands(0).Columns("知识点OneselfID").Hidden = True
        Me.UltraGrid已发信息.DisplayLayout.Bands(0).Columns("用户接收OneselfID").Hidden = True
        Me.UltraGrid已发信息.DisplayLayout.Bands(0).Columns("状态").Hidden = True
    End Sub

    '选中节点时
    Private Sub UltraTree_AfterActivate(sender As System.Object, e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles UltraTree.AfterActivate

        ' Root nodes have level 0.
        NodeLevel = e.TreeNode.Level
        ClassIfication(NodeLevel) = e.TreeNode.Text
        ' Example: activating root "A" and then its child "B" sets the tile to "分类:>>A>>B"; the
        ' inbox then switches from the binding source to a view keeping rows of this category
        ' whose receiver equals the user's ID exactly.
        className(NodeLevel)

        分类OneselfID = e.TreeNode.Key
        '加载该分类下的所有信息
        UltraGrid个人收发信息.DataSource = [Function].ExamSystemDV.GetDataView("用户分类OneselfID='" + 分类OneselfID + "' and 用户接收OneselfID='" + ConnstrUserStr.用户表.Rows(0)("OneselfID") + "'", "个人收发信息", SystemDataSet, "DS")

    End Sub

    '选中所有节点时
    Private Sub UltraTree_AfterSelect(sender As System.Object, e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles UltraTree.AfterSelect

    End Sub

    '展开节点时
    Private Sub UltraTree_BeforeExpand(sender As System.Object, e As Infragistics.Win.UltraWinTree.CancelableNodeEventArgs) Handles UltraTree.BeforeExpand

        ' Children are loaded from the dataset on each expand, so a collapsed node is refreshed
        ' when it is opened again.
        LoadNodes(e.TreeNode, False)
        If e.TreeNode Is UltraTree.ActiveNode Then 分类OneselfID = e.TreeNode.Key

    End Sub

    ''' <summary>
    ''' Rebuilds the tile caption from "分类:" followed by "&gt;&gt;" and each stored level name from
    ''' 0 up to Level inclusive.
    ''' </summary>
    Private Sub className(ByVal Level As Integer)
        Dim i As Integer
        i = 0
        UltraTilePanel1.Tiles("UltraTile1").Text = "分类:"

        Do Until i > Level
            UltraTilePanel1.Tiles("UltraTile1").Text = UltraTilePanel1.Tiles("UltraTile1").Text + ">>" + ClassIfication(i)
            i = i + 1

        Loop

    End Sub

    '发信界面退出
    Private Sub UltraButton退出2_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton退出2.Click
        Me.Close()
    End Sub

    '新建信息
    Private Sub UltraButton新建信息_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton新建信息.Click
        ' Only the compose editors are cleared; the remembered message ID is unchanged.
        UltraTextEditor发件标题.Text = ""
        UltraTextEditor收件人.Text = ""
        UltraTextEditor发件内容.Text = ""
    End Sub

    '发信
    Private Sub UltraButton发信_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton发信.Click
        ' Going through the formatted string drops fractional seconds, so 12:30:45.678 is stored
        ' as 12:30:45; the time comes from ConnstrUserStr.当前日期, not the local clock.
        Dim 最新日期 As Date = Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss")

        Dim OneselfID As String
        Try
            Do While True

                ' The new ID is the user's ID plus a time-based suffix, tried again until no row
                ' in SystemDataSet already has it.
                OneselfID = ConnstrUserStr.用户表.Rows(0)("OneselfID") + [Function].ExamSystemStr.GetTimeOneself(10)

                If [Function].ExamSystemDV.GetDataViewCount("OneselfID='" + OneselfID + "'", "个人收发信息", SystemDataSet, "DS") = 0 Then Exit Do

            Loop

            ' Values follow the table's column order: category "Exa", empty 知识点OneselfID, receiver
            ' as typed in 收件人, status "发送", and the same time as both send date and date.
            SystemDataSet.Tables("个人收发信息").Rows.Add(OneselfID, "Exa", ConnstrUserStr.用户表.Rows(0)("OneselfID"), 最新日期, UltraTextEditor发件标题.Text, UltraTextEditor发件内容.Text, "", UltraTextEditor收件人.Text, "发送", 最新日期)
            ' Validate and EndEdit commit pending edits before Update, which writes every changed
            ' row in the table, not only the new one.
            Me.Validate()
            个人收发信息BindingSource.EndEdit()
            个人收发信息TableAdapter.Update(SystemDataSet.Tables("个人收发信息"))

            '接收数据集的更改
            SystemDataSet.AcceptChanges()

            ' If Update throws, the failure message is shown and the new row stays in
            ' SystemDataSet in its Added state.
            MsgBox("发送成功!!")
        Catch ex As Exception
            MsgBox("发送失败!!")
        End Try
    End Sub

    '删除信息
    Private Sub UltraButton删除信息接收_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton删除信息接收.Click
        Dim Row As DataUpdate.ExamSystemDataSet.个人收发信息Row
        ' 个人收发信息OneselfID is set only in the BeforeSelectChange handlers, so a message must have
        ' been selected first. The delete is written to the database at once, by the same Update
        ' over the table that sending runs; the row then leaves SystemDataSet.
        Row = SystemDataSet.个人收发信息.FindByOneselfID(个人收发信息OneselfID)
        ' Also exits after the remembered row was already deleted, since FindByOneselfID then
        ' returns Nothing.
        If Row Is Nothing Then Exit Sub

        '删除Row
        Row.Delete()
        个人收发信息BindingSource.EndEdit()
        个人收发信息TableAdapter.Update(SystemDataSet.Tables("个人收发信息"))
        '加载该分类下的所有信息
        UltraGrid个人收发信息.DataSource = [Function].ExamSystemDV.GetDataView("用户分类OneselfID='" + 分类OneselfID + "' and 用户接收OneselfID='" + ConnstrUserStr.用户表.Rows(0)("OneselfID") + "'", "个人收发信息", SystemDataSet, "DS")
    End Sub

    '删除信息
    Private Sub UltraButton删除信息发送_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton删除信息发送.Click
        Dim Row As DataUpdate.ExamSystemDataSet.个人收发信息Row
        ' Same rule as the received-message delete: a row must have been selected first, and the
        ' delete is written to the database at once by an Update of the whole table.
        Row = SystemDataSet.个人收发信息.FindByOneselfID(个人收发信息OneselfID)
        ' Exits when no message was selected or the selected one is already gone.
        If Row Is Nothing Then Exit Sub

        '删除Row
        Row.Delete()
        个人收发信息BindingSource.EndEdit()
        个人收发信息TableAdapter.Update(SystemDataSet.Tables("个人收发信息"))
        '加载所有已发信息
        UltraGrid已发信息.DataSource = [Function].ExamSystemDV.GetDataView("用户发送OneselfID='" + ConnstrUserStr.用户表.Rows(0)("OneselfID") + "'", "个人收发信息", SystemDataSet, "DS")

    End Sub
End Class
