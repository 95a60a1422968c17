' Shows a tree of paper categories, the papers in the chosen category, the details of the current
' paper and the test ranking for it, and opens a test or evaluation window for the chosen paper.
' On load, the category table is filled once into ExamSystemDataSet, the tree gets its level
' styles and root nodes, and the paper grid and detail editors are bound to one shared
' BindingSource. Expanding a node loads its children from that table the first time only.
' Activating a node rebuilds the path caption and refills the paper grid for that category.
' Choosing a paper row stores its ID, which fills the ranking grid and is handed to the single
' test or evaluation child window in the same MDI parent.
Imports ExamSystem.[Function], ExamSystem.DataUpdate, ExamSystem.Dataset, ExamSystem.Variables
Imports Infragistics.Win.UltraWinTree

Public Class 试卷信息
    ''' <summary>
    ''' Passed on unchanged to every 用户测试 or 用户评测 window this form opens.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystemConnUser
    ''' <summary>
    ''' Holds the text of the last activated node at each tree level, 0 to 10. className joins these
    ''' entries into the tile caption.
    ''' </summary>
    Dim ClassIfication(10) As String

    Dim NodeDataKey As String

    ''' <summary>
    ''' Holds the ID of the chosen paper. It stays Nothing until a paper row sets it, and both open
    ''' buttons do nothing while it is Nothing or empty.
    ''' </summary>
    Dim 用户试卷OneselfID As String
    Dim 分类OneselfID As String
    Dim 分类FatherID As String
    Dim MeParentNode As UltraTreeNode

    Dim 年级ID As String
    Dim 题型ID As String
    Dim 试题难度ID As String
    Dim 适用级别ID As String
    Dim 所属试卷名ID As String

    Dim crakdata As New ExamSystemInDeDataDataset
    ''' <summary>
    ''' Holds the category, paper and score tables that the tree and both grids read. Each is filled
    ''' on demand by the adapters below.
    ''' </summary>
    Dim ExamSystemDataSet As New ExamSystemDataSet
    Dim 用户试卷TableAdapter As New ExamSystemDataSetTableAdapters.用户试卷TableAdapter
    Dim 用户试卷BindingSource As New BindingSource

    ''' <summary>
    ''' The category table is filled before LoadNodes runs, because the tree reads every node from
    ''' it. Bindings are added only after Get用户试卷 has given the BindingSource its DataMember.
    ''' </summary>
    Private Sub 用户测试_Load(sender As Object, e As EventArgs) Handles Me.Load
        '加载学生试题分类
        '加载用户试题目录
        Dim 用户试题分类TableAdapter As New ExamSystemDataSetTableAdapters.用户试题分类TableAdapter
        用户试题分类TableAdapter.Fill(ExamSystemDataSet.用户试题分类)
        Call InitializeUI()
        Try
            ' Passing Nothing clears the tree and adds the rows whose FatherID is "0" as root
            ' nodes.
            LoadNodes(Nothing, False)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        ' Fills the grid with the papers whose category ID is "2012" so the bound editors have
        ' rows at start-up.
        Get用户试卷("2012")
        Try
            ' The grid and these editors share 用户试卷BindingSource, so the editors show whichever
            ' row is current in it. Later calls to Get用户试卷 reuse that same object, so these
            ' bindings stay attached.
            UltraTextEditor试卷名称.DataBindings.Add("text", 用户试卷BindingSource, "试卷名称")
            UltraTextEditor年份.DataBindings.Add("text", 用户试卷BindingSource, "年份")
            UltraTextEditor年级.DataBindings.Add("value", 用户试卷BindingSource, "年级")
            UltraTextEditor试卷类别.DataBindings.Add("text", 用户试卷BindingSource, "试卷类别")
            UltraTextEditor命题人.DataBindings.Add("text", 用户试卷BindingSource, "命题人")
            UltraDateTimeEditor出题日期.DataBindings.Add("Value", 用户试卷BindingSource, "出题日期")
            UltraTextEditor测试时间.DataBindings.Add("Value", 用户试卷BindingSource, "测试时间")
            UltraTextEditor试卷题数.DataBindings.Add("Value", 用户试卷BindingSource, "试卷题数")
            UltraTextEditor考试标记.DataBindings.Add("text", 用户试卷BindingSource, "考试标记")
            UltraTextEditor测试目标.DataBindings.Add("text", 用户试卷BindingSource, "测试目标")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub InitializeUI()
        ' Levels 0 to 4 each get a named appearance with an image index and colour. Levels 0 and 1
        ' also set the expansion indicator and double-click behaviour.
        With Me.UltraTree
            '中学
            .Appearances.Add("中学")
            With .Appearances("中学")
                .Image = 0
            End With
            '年级
            .Appearances.Add("年级")
            With .Appearances("年级")
                .Image = 1
                .ForeColor = Color.SeaGreen
            End With
            '科目
            .Appearances.Add("科目")
            With .Appearances("科目")
                .Image = 2
                .ForeColor = Color.CornflowerBlue
            End With
            '版本
            .Appearances.Add("版本")
            With .Appearances("版本")
                .Image = 3
                .ForeColor = Color.CornflowerBlue
            End With
            '试卷
            .Appearances.Add("试卷")
            With .Appearances("试卷")
                .Image = 4
                .ForeColor = Color.CornflowerBlue
            End With
            With .NodeLevelOverrides(0)
                .ShowExpansionIndicator = 4
                .NodeDoubleClickAction = 3
                .NodeAppearance = UltraTree.Appearances("中学")
                .SelectedNodeAppearance.BackColor = Color.Transparent
                .SelectedNodeAppearance.ForeColor = Color.Black
            End With
            With .NodeLevelOverrides(1)
                .ShowExpansionIndicator = 4
                .NodeDoubleClickAction = 3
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
    ''' Loads child nodes for ParentNode from the category table. Each node uses its row's OneselfID
    ''' as both key and DataKey, and its 名称 as text. When AddKey is False, a node that already has
    ''' children is left unchanged, so children load only once. When AddKey is True, its children
    ''' are cleared and reloaded.
    ''' </summary>
    Private Sub LoadNodes(ByVal ParentNode As UltraTreeNode, ByVal AddKey As Boolean)
        Dim NewNode As Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim DV As New DataView
        Dim i As Integer
        Dim Name As String
        Dim ID As String
        Dim DataKey As String
        '父节点为空，代表是根节点
        If ParentNode Is Nothing Then   '第一次加载的时候，为空，加载根节点，子集
            Me.UltraTree.Nodes.Clear()
            DV = GetDataView("0")
            For i = 0 To DV.Count - 1
                Name = DV(i).Row("名称").ToString()
                ID = DV(i).Row("OneselfID").ToString()
                DataKey = DV(i).Row("OneselfID").ToString()
                NewNode = Me.UltraTree.Nodes.Add(ID, Name)
                NewNode.DataKey = DataKey
            Next i
        Else
            If AddKey = False Then
                If ParentNode.Nodes.Count > 0 Then
                    Exit Sub
                End If
            End If
            ParentNode.Nodes.Clear()
            ' The parent's DataKey (its OneselfID) is the FatherID that its children are filtered
            ' by.
            DV = GetDataView(ParentNode.DataKey)
            For i = 0 To DV.Count - 1
                Name = DV(i).Row("名称").ToString()
                ID = DV(i).Row("OneselfID").ToString()
                DataKey = DV(i).Row("OneselfID").ToString()
                NewNode = ParentNode.Nodes.Add(ID, Name)
                NewNode.DataKey = DataKey
            Next i
        End If
    End Sub
    ''' <summary>
    ''' Returns the table's shared DefaultView with a RowFilter set. For example, FatherID "12"
    ''' gives the filter FatherID='12'. FatherFunc replaces the filter on this same view, so callers
    ''' must read the rows before it runs, as LoadNodes does.
    ''' </summary>
    Private Function GetDataView(ByVal FatherID As [String]) As Object
        Dim dv As New DataView
        dv = ExamSystemDataSet.Tables("用户试题分类").DefaultView
        dv.RowFilter = "FatherID='" + FatherID.ToString() + "'"
        Return (dv)
    End Function

    ''' <summary>
    ''' Stores the node's text at its level, then rebuilds the caption from levels 0 to that level.
    ''' The node's DataKey becomes the category whose papers the grid shows.
    ''' </summary>
    Private Sub UltraTree_AfterActivate(sender As Object, e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles UltraTree.AfterActivate
        Dim ExamSystemStr As New ExamSystemStr
        ClassIfication(e.TreeNode.Level) = e.TreeNode.Text
        className(e.TreeNode.Level)
        分类OneselfID = e.TreeNode.DataKey
        分类FatherID = FatherFunc(分类OneselfID)
        Get用户试卷(分类OneselfID)
    End Sub
    ''' <summary>
    ''' Resets the caption, then appends "&gt;&gt;" plus each stored level text up to Level. For
    ''' entries A, B and C with Level 2, the result is "试题库:&gt;&gt;A&gt;&gt;B&gt;&gt;C". Slots
    ''' below Level keep whatever their level last held, so the path is correct only after the
    ''' ancestors were activated.
    ''' </summary>
    Private Sub className(ByVal Level As Integer)
        Dim i As Integer = 0
        '刷新标题

        UltraTilePanel2.Tiles("UltraTile用户试卷").Caption = "试题库:"
        Do Until i > Level
            UltraTilePanel2.Tiles("UltraTile用户试卷").Caption = UltraTilePanel2.Tiles("UltraTile用户试卷").Caption & ">>" & ClassIfication(i)
            i += 1
        Loop
    End Sub
    Private Sub UltraTree_BeforeExpand(sender As Object, e As Infragistics.Win.UltraWinTree.CancelableNodeEventArgs) Handles UltraTree.BeforeExpand
        Dim ExamSystemStr As New ExamSystemStr
        ' Children must exist before the node opens. With AddKey False, later expansions reuse the
        ' nodes that are already loaded.
        LoadNodes(e.TreeNode, False)
        MeParentNode = e.TreeNode   '记录刚才选中父集节点，用于文档列表查找
        NodeDataKey = e.TreeNode.DataKey
        FatherFunc(ExamSystemStr.RemoveOtherChar(e.TreeNode.Key))
    End Sub

    ''' <summary>
    ''' OneselfID---获取FatherID
    ''' </summary>
    ''' <param name="OneselfID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FatherFunc(ByVal OneselfID As String)
        Dim ds As New System.Data.DataSet
        Dim dv As New DataView
        dv = ExamSystemDataSet.Tables("用户试题分类").DefaultView
        dv.RowFilter = "OneselfID='" & OneselfID & "'"
        Return (dv(0).Row("FatherID").ToString)
    End Function

    ''' <summary>
    '''  获取用户试卷
    ''' </summary>
    ''' <param name="FatherID"></param>
    ''' <remarks></remarks>
    Private Sub Get用户试卷(ByVal FatherID As String)
        用户试卷TableAdapter.FillBy分类OneselfID(ExamSystemDataSet.用户试卷, FatherID)
        用户试卷BindingSource.DataSource = ExamSystemDataSet
        用户试卷BindingSource.DataMember = "用户试卷"
        ' The FillBy call refills the paper table for the given category ID. The grid is then
        ' pointed at the same BindingSource each time.
        UltraGrid用户试卷.DataSource = 用户试卷BindingSource
    End Sub

    Private Sub UltraTree_AfterSelect(sender As Object, e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles UltraTree.AfterSelect

    End Sub

    ''' <summary>
    ''' With no active row, nothing changes. Otherwise the paper ID that the test and evaluation
    ''' buttons pass on is taken from the active row.
    ''' </summary>
    Private Sub UltraGrid用户试卷_BeforeSelectChange(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid用户试卷.BeforeSelectChange
        If UltraGrid用户试卷.ActiveRow Is Nothing Then
        Else
            Dim User用户试卷RowIndex As Integer
            ' The active row's index is used to read its OneselfID from the top-level Rows
            ' collection. That ID then fills the ranking grid and feeds both open buttons.
            User用户试卷RowIndex = UltraGrid用户试卷.ActiveRow.Index
            用户试卷OneselfID = UltraGrid用户试卷.Rows(User用户试卷RowIndex).Cells("OneselfID").Value
            Get用户测试成绩(用户试卷OneselfID)
        End If
    End Sub

    ''' <summary>
    '''  获取用户测试成绩
    ''' </summary>
    Private Sub Get用户测试成绩(ByVal fatherID As String)
        ' A new adapter and BindingSource are made on every call. The ranking grid is rebound to
        ' the score rows for the given paper ID.
        Dim 用户测试成绩TableAdapter As New ExamSystemDataSetTableAdapters.用户测试成绩TableAdapter
        Dim 用户测试成绩BindingSource As New BindingSource
        用户测试成绩TableAdapter.FillBy用户试卷OneselfID(ExamSystemDataSet.用户测试成绩, fatherID)
        用户测试成绩BindingSource.DataSource = ExamSystemDataSet
        用户测试成绩BindingSource.DataMember = "用户测试成绩"
        UltraGrid测试排名.DataSource = 用户测试成绩BindingSource

    End Sub
    ''' <summary>
    ''' Every listed column except 试卷名称 is hidden, and 试卷名称 is widened to 200. Unlisted columns keep
    ''' their default display.
    ''' </summary>
    Private Sub UltraGrid用户试卷_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid用户试卷.InitializeLayout
        With Me.UltraGrid用户试卷.DisplayLayout.Bands(0)
            .Columns("OneselfID").Hidden = True
            .Columns("分类OneselfID").Hidden = True
            .Columns("年级OneselfID").Hidden = True
            .Columns("年份").Hidden = True
            .Columns("年级").Hidden = True
            .Columns("试卷名称").Width = 200
            .Columns("测试目标").Hidden = True
            .Columns("试卷类别").Hidden = True
            .Columns("命题人").Hidden = True
            .Columns("状态").Hidden = True
            .Columns("试卷题数").Hidden = True
            .Columns("ID列表").Hidden = True
            .Columns("考试标记").Hidden = True
            .Columns("测试时间").Hidden = True
            .Columns("出题日期").Hidden = True
            .Columns("新试卷").Hidden = True
            .Columns("是否免费").Hidden = True
            .Columns("出售价格").Hidden = True
            .Columns("审核").Hidden = True
            .Columns("审核用户OneselfID").Hidden = True
            .Columns("审核用户").Hidden = True
            .Columns("审核姓名").Hidden = True
            .Columns("审核日期").Hidden = True
            .Columns("添加OneselfID").Hidden = True
            .Columns("添加姓名").Hidden = True
            .Columns("添加日期").Hidden = True

        End With
    End Sub

    ''' <summary>
    ''' Hides the ID columns and 校名, and widens 地区 to 200.
    ''' </summary>
    Private Sub UltraGrid测试排名_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid测试排名.InitializeLayout
        With Me.UltraGrid测试排名.DisplayLayout.Bands(0)
            .Columns("OneselfID").Hidden = True
            .Columns("OneselfID").Hidden = True
            .Columns("用户OneselfID").Hidden = True
            .Columns("用户试卷OneselfID").Hidden = True
            .Columns("地区").Width = 200
            .Columns("校名").Hidden = True
        End With
    End Sub

    Private Sub UltraButton退出_Click(sender As Object, e As EventArgs) Handles UltraButton退出.Click
        Me.Close()
    End Sub

    Private Sub UltraButton我的排名_Click(sender As Object, e As EventArgs) Handles UltraButton我的排名.Click

    End Sub

    Private Sub UltraButton我要测试_Click(sender As Object, e As EventArgs) Handles UltraButton我要测试.Click
        ' In Visual Basic, comparing a string with Nothing is also true for an empty string, so
        ' the button does nothing until a paper row is chosen.
        If 用户试卷OneselfID = Nothing Then
        Else
            OpenTry()
        End If

    End Sub
    ''' <summary>
    ''' Only one 用户测试 is kept among the main window's MDI children. An existing one is just activated and
    ''' keeps the paper ID it was opened with.
    ''' </summary>
    Private Sub OpenTry()
        Dim frm As 用户测试
        For Each frmChild As Form In Me.MdiParent.MdiChildren
            If TypeOf frmChild Is 用户测试 Then
                frmChild.Activate()
                Exit Sub
            End If
        Next

        ' The connection object and paper ID are set before Show, so the new window has them when
        ' its Load runs. This form must itself be an MDI child, because the loop above reads
        ' Me.MdiParent.MdiChildren.
        frm = New 用户测试()
        With frm
            .ConnstrUserStr = ConnstrUserStr
            .用户试卷OneselfID = 用户试卷OneselfID
            .MdiParent = Me.MdiParent
            .Show()
        End With
    End Sub

    Private Sub UltraButton我的测评_Click(sender As Object, e As EventArgs) Handles UltraButton我的测评.Click
        If 用户试卷OneselfID = Nothing Then
        Else
            OpenUserevaluation()
        End If
    End Sub
    ''' <summary>
    ''' Works like OpenTry for 用户评测: an open instance is only activated and keeps its earlier paper
    ''' ID. A new one receives this form's paper ID as 用户试卷FatherID.
    ''' </summary>
    Private Sub OpenUserevaluation()
        Dim ufrm As 用户评测
        For Each frmChild As Form In Me.MdiParent.MdiChildren
            If TypeOf frmChild Is 用户评测 Then
                frmChild.Activate()
                Exit Sub
            End If
        Next
        ufrm = New 用户评测()
        With ufrm
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = Me.MdiParent
            .用户试卷FatherID = 用户试卷OneselfID
            .Show()
        End With
    End Sub
End Class
