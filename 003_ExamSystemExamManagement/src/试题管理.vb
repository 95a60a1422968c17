' Windows form for browsing and editing question records: a lazily loaded category tree, a grid of
' question rows for the activated category, detail editors, and a browser control that previews
' each question's stored file. Activating a tree node derives a code from the node key, maps it to
' one of several question-bank tables and binds that table's rows to the grid. Selecting a grid
' row copies its fields into the editors, writes the row's binary content to a temp folder,
' extracts it through the WinRar helper and navigates the browser to the result. The Finished flag
' blocks a second row selection while a preview is still loading. Every exit path blanks the
' browser before emptying the two temp folders, and the add/edit button hands the current IDs and
' table name to the 添加试题 dialog, then reloads the grid once it closes.
Imports Infragistics.Win.UltraWinTree
Imports System.Data.SqlClient
Imports System.IO

Public Class 试题管理
    '服务器用户数据库连接字符串
    Public ConnstrUserStr As New ExamSystem.Variables.ExamSystemConnUser
    Public 用户试题参考答案ExaDataset As New System.Data.DataSet
    ''' <summary>
    ''' One text slot per tree level, indexes 0 to 15, filled in UltraTree_AfterActivate; activating
    ''' a node at level 16 or deeper would throw IndexOutOfRangeException.
    ''' </summary>
    Private ClassIfication(15) As String
    Private MeParentNode As UltraTreeNode

    Private NodeDataKey As String
    Private 试题分类OneselfID As String
    Private 年级OneselfID As String
    Private 试题OneselfID As String

    Private 试卷名称 As String
    Private WinRarFile As String
    Private WordFile As String
    Private oDocument As Object

    Private CreateUpdate As String
    ''' <summary>
    ''' Set by Get用户试题库 from its fixed Select list and passed to the 添加试题 dialog; it stays Nothing
    ''' when the derived code matches no case.
    ''' </summary>
    Private 用户试题库 As String '用户试题库表名
    Private 用户试题参考答案表 As String '用户试题参考答案表
    Private 用户试题参考答案表SqlCommstr As String
    Private FileSize As Integer
    Private FileData() As Byte
    ''' <summary>
    ''' Re-entrancy guard for row selection: SaveWordFromSqlserver pumps messages with DoEvents, so
    ''' a second selection could arrive mid-load; False means a preview is still being built.
    ''' </summary>
    Private Finished As Boolean
    Private 知识点是否互相关联 As Boolean
    Private FileType As String

    Private Sub 试题管理_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyClass.FormClosed
    End Sub

    Private Sub 试题管理_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The wait loop pumps messages until the blank page reports READYSTATE_COMPLETE, so the
        ' deletions below run after the browser has left the previous document.
        Me.AxWebBrowser试题内容.Navigate("about:blank") '可以理解为清空，也可以理解为重新加载一个空白页面以放弃之前的文档加载
        Do Until Me.AxWebBrowser试题内容.ReadyState = SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            System.Windows.Forms.Application.DoEvents()
        Loop
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.RarTemp, False)
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.OfficeFileTemp, False)
    End Sub

    ''' <summary>
    ''' Order matters here: the tree appearances must exist before LoadNodes adds nodes that use
    ''' them, and Finished starts True so the first grid selection is not rejected.
    ''' </summary>
    Private Sub 试题管理_Load(sender As Object, e As EventArgs) Handles Me.Load
        Finished = True
        WordFile = Nothing
        InitializeUI()
        LoadNodes(Nothing)
        GetDataSet适用级别()
        GetDataSet难度()
        GetDataSet题型()
        ' Stays disabled until UltraTree_AfterActivate sees a category ID of at least 11
        ' characters.
        Me.UltraButton添加修改.Enabled = False
        知识点是否互相关联 = False '初始值，知识点不互相关联

    End Sub
    ''' <summary>
    ''' Fills the 适用级别 combo from its lookup table; the oneselfID column is the value and the 适用级别
    ''' column is shown, while its InitializeLayout handler hides the rest.
    ''' </summary>
    Private Sub GetDataSet适用级别()
        Dim ds As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        Dim dt As New System.Data.DataSet
        With ds
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT  [oneselfID],[适用级别],[排序],[日期],[审核],[审核用户OneselfID],[审核用户],[审核姓名],[审核日期],[添加OneselfID],[添加用户],[添加姓名],[添加日期] FROM  [用户试卷适用级别]"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户试卷适用级别"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text

        End With
        dt = ds.RetrunDataSet
        Me.适用级别UltraCombo.DataSource = dt
        Me.适用级别UltraCombo.DisplayMember = "适用级别"
        Me.适用级别UltraCombo.ValueMember = "oneselfID"
        ' Preselects the row whose oneselfID equals 1, if the table has one.
        Me.适用级别UltraCombo.Value = 1

    End Sub
    ''' <summary>
    ''' Same pattern as GetDataSet适用级别, for the difficulty lookup table.
    ''' </summary>
    Private Sub GetDataSet难度()
        Dim ds As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        Dim dt As New System.Data.DataSet
        With ds
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT  [OneselfID],[试题难度],[审核],[审核用户OneselfID],[审核用户],[审核姓名],[审核日期],[添加OneselfID],[添加用户],[添加姓名],[添加日期],[排序] FROM  [用户试题难度]"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户试题难度"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text

        End With
        dt = ds.RetrunDataSet
        Me.难度UltraCombo.DataSource = dt
        Me.难度UltraCombo.DisplayMember = "试题难度"
        Me.难度UltraCombo.ValueMember = "oneselfID"
        Me.难度UltraCombo.Value = 1

    End Sub
    ''' <summary>
    ''' Same pattern as GetDataSet适用级别, for the question-type lookup table.
    ''' </summary>
    Private Sub GetDataSet题型()
        Dim ds As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        Dim dt As New System.Data.DataSet
        With ds
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT [oneSelfID],[题型],[审核],[审核用户OneselfID],[审核用户],[审核姓名],[审核日期],[添加OneselfID],[添加用户],[添加姓名],[添加日期],[排序] FROM [用户题型]"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户题型"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text

        End With
        dt = ds.RetrunDataSet
        Me.题型UltraCombo.DataSource = dt
        Me.题型UltraCombo.DisplayMember = "题型"
        Me.题型UltraCombo.ValueMember = "oneselfID"
        Me.题型UltraCombo.Value = 1

    End Sub
    ''' <summary>
    ''' Initializes the UI.
    ''' </summary>
    Private Sub InitializeUI()
        ' Builds named appearances and binds them per tree level, so nodes pick up their look from
        ' their depth alone and LoadNodes never has to style a node.
        Dim Tree = Me.UltraTree


        Dim appearStyles = Tree.Appearances

        appearStyles.Add("中学")
        With appearStyles("中学")
            ' Integer Image values are indexes into the tree's image list, one per level from 0 to
            ' 4.
            .Image = 0
        End With

        appearStyles.Add("年级")
        With appearStyles("年级")
            .Image = 1
            .ForeColor = Color.SeaGreen

        End With

        appearStyles.Add("科目")
        With appearStyles("科目")
            .Image = 2
            .ForeColor = Color.CornflowerBlue
        End With

        appearStyles.Add("版本")
        With appearStyles("版本")
            .Image = 3
            .ForeColor = Color.CornflowerBlue
        End With

        appearStyles.Add("试卷")
        With appearStyles("试卷")
            .Image = 4
            .ForeColor = Color.CornflowerBlue
        End With

        With Tree.NodeLevelOverrides(0)
            ' CheckOnExpand keeps the expander visible on unexpanded nodes, which is what lets
            ' BeforeExpand fire and load children on demand for levels 0 and 1.
            .ShowExpansionIndicator = ShowExpansionIndicator.CheckOnExpand

            .NodeDoubleClickAction = NodeDoubleClickAction.ToggleExpansionWhenExpansionIndicatorVisible
            .NodeAppearance = UltraTree.Appearances("中学")

            .SelectedNodeAppearance.BackColor = Color.Transparent
            .SelectedNodeAppearance.ForeColor = Color.Black
        End With

        With Tree.NodeLevelOverrides(1)
            .ShowExpansionIndicator = ShowExpansionIndicator.CheckOnExpand
            .NodeDoubleClickAction = NodeDoubleClickAction.ToggleExpansionWhenExpansionIndicatorVisible
            .NodeAppearance = UltraTree.Appearances("年级")
        End With

        With Tree.NodeLevelOverrides(2)
            .NodeAppearance = UltraTree.Appearances("科目")
        End With
        With Tree.NodeLevelOverrides(3)
            .NodeAppearance = UltraTree.Appearances("版本")
        End With
        With Tree.NodeLevelOverrides(4)
            .NodeAppearance = UltraTree.Appearances("试卷")
        End With


    End Sub
    ''' <summary>
    ''' With Nothing it rebuilds the root level from categories whose FatherID is "0"; with a node
    ''' it appends that node's subcategories and then the current user's papers beneath it. Each
    ''' node's key and DataKey both hold the row's OneselfID.
    ''' </summary>
    Private Sub LoadNodes(ByVal ParentNode As UltraTreeNode)
        Dim MyTreeNode As UltraTreeNode
        Dim j As Integer
        If ParentNode Is Nothing Then
            Me.UltraTree.Nodes.Clear()
            With Get用户试题分类("0")
                For j = 0 To .Tables("用户试题分类").Rows.Count - 1
                    Dim Text = .Tables("用户试题分类").Rows(j)("名称").ToString
                    Dim Key = .Tables("用户试题分类").Rows(j)("OneselfID").ToString
                    Dim DataKey = .Tables("用户试题分类").Rows(j)("OneselfID").ToString
                    MyTreeNode = Me.UltraTree.Nodes.Add(Key, Text)
                    MyTreeNode.DataKey = DataKey
                Next
            End With

        Else
            If ParentNode.Nodes.Count > 0 Then
                Exit Sub '防止Expanded然后又Collapsed展开后依旧存在的子节点再次被遍历加载
            End If
            ' A child's DataKey is the parent's OneselfID for the next lookup, so a paper node,
            ' when expanded, is also queried as a category parent.
            With Get用户试题分类(CStr(ParentNode.DataKey))
                For j = 0 To .Tables("用户试题分类").Rows.Count - 1
                    Dim Text = .Tables("用户试题分类").Rows(j)("名称").ToString
                    Dim Key = .Tables("用户试题分类").Rows(j)("OneselfID").ToString
                    Dim DataKey = .Tables("用户试题分类").Rows(j)("OneselfID").ToString
                    MyTreeNode = ParentNode.Nodes.Add(Key, Text)
                    MyTreeNode.DataKey = DataKey
                Next
            End With
            ' Papers are added after subcategories, so within a parent, category nodes always come
            ' first.
            With Get用户试卷(CStr(ParentNode.DataKey))
                For j = 0 To .Tables("用户试卷").Rows.Count - 1
                    Dim Text = .Tables("用户试卷").Rows(j)("试卷名称").ToString
                    Dim Key = .Tables("用户试卷").Rows(j)("OneselfID").ToString
                    Dim DataKey = .Tables("用户试卷").Rows(j)("OneselfID").ToString
                    MyTreeNode = ParentNode.Nodes.Add(Key, Text)
                    MyTreeNode.DataKey = DataKey
                Next
            End With

        End If
    End Sub
    ''' <summary>
    ''' Returns the 用户试题分类 rows under FatherID whose 试题资料 is '共用' or '试题'. Single quotes in the ID
    ''' are doubled so it stays one SQL string literal.
    ''' </summary>
    Public Function Get用户试题分类(ByVal FatherID As String) As System.Data.DataSet
        Dim ds As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With ds
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT * FROM  [用户试题分类] where [FatherID]='" & Replace(FatherID, "'", "''") & "' and ([试题资料]='共用' or [试题资料]='试题')"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户试题分类"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text

        End With
        Return ds.RetrunDataSet
    End Function
    ''' <summary>
    ''' Restricts papers to those added by the current user, whose ID is read from the first row of
    ''' ConnstrUserStr.用户表; an empty user table would throw on Rows(0).
    ''' </summary>
    Public Function Get用户试卷(ByVal 分类OneselfID As String) As System.Data.DataSet
        Dim ds As New ExamSystem.Dataset.ExamSystemInDeDataDataset

        With ds
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT *  FROM  [用户试卷]" & " where [分类OneselfID]='" & Replace(分类OneselfID, "'", "''") & "' and 添加OneselfID='" & Replace(ConnstrUserStr.用户表.Rows(0).Item("OneselfID").ToString, "'", "''") & "'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户试卷"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text

        End With
        Return ds.RetrunDataSet
    End Function
    ''' <summary>
    ''' Records the node's level text, derives the category ID from the key and, for IDs of at least
    ''' 11 characters, selects the question-bank table and reloads the grid. Every activation then
    ''' blanks the preview and empties both temp folders.
    ''' </summary>
    Private Sub UltraTree_AfterActivate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles UltraTree.AfterActivate
        ' The cleaned key is stored at the node's own level index, which className later reads
        ' back.
        ClassIfication(e.TreeNode.Level) = ExamSystem.Function.ExamSystemStr.RemoveChar(e.TreeNode.Key, "abcdefghigklmnopqrstuvwxyz0123456789")
        试题分类OneselfID = Replace(ExamSystem.Function.ExamSystemStr.RemoveOtherChar(e.TreeNode.Key), " ", "")

        ' Shorter IDs cannot yield a seven-character prefix plus a suffix; the button is disabled
        ' and the grid keeps its previous rows.
        If 试题分类OneselfID.Length >= 11 Then
            Me.UltraButton添加修改.Enabled = True
            年级OneselfID = Mid(试题分类OneselfID, 1, 7)
            className(e.TreeNode.Level)
            Get用户试题库(年级OneselfID, 试题分类OneselfID)
        Else
            Me.UltraButton添加修改.Enabled = False
        End If
        Me.AxWebBrowser试题内容.Navigate("about:blank") '可以理解为清空，也可以理解为重新加载一个空白页面以放弃之前的文档加载
        Do Until Me.AxWebBrowser试题内容.ReadyState = SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            System.Windows.Forms.Application.DoEvents()
        Loop
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.RarTemp, False)
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.OfficeFileTemp, False)
    End Sub
    Private Sub UltraTree_AfterSelect(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles UltraTree.AfterSelect

    End Sub
    ''' <summary>
    ''' The loop overwrites 试卷名称 on each pass, so after it finishes it holds ClassIfication(Level),
    ''' the entry for the activated node's level.
    ''' </summary>
    Private Sub className(ByVal Level As Integer)
        Dim i As Integer
        For i = 0 To Level
            试卷名称 = ClassIfication(i)
        Next
    End Sub

    Private Sub UltraTree_BeforeExpand(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.CancelableNodeEventArgs) Handles UltraTree.BeforeExpand
        ' Children are loaded only when a node is about to expand; LoadNodes returns early if the
        ' node already has children.
        LoadNodes(e.TreeNode)
    End Sub

    ''' <summary>
    ''' Maps the seven-character code to a question-bank table name and binds that table's rows for
    ''' the category to the grid. Several codes share one table: CX10101 to CX10103 all use 用户试题库ZK,
    ''' and GZ20041 to GZ20043 all use 用户试题库gk.
    ''' </summary>
    Private Sub Get用户试题库(ByVal mc年级OneselfID As String, ByVal 试题分类OneselfID As String)
        '这是排序用户试题库表名规则的地方
        Dim ds As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        Dim dt As New System.Data.DataSet
        用户试题库 = Nothing
        Select Case mc年级OneselfID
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
            Case "CX10101"
                用户试题库 = "用户试题库ZK"
            Case "CX10102"
                用户试题库 = "用户试题库ZK"
            Case "CX10103"
                用户试题库 = "用户试题库ZK"
            Case "GZ20011"
                用户试题库 = "用户试题库g1"
            Case "GZ20021"
                用户试题库 = "用户试题库g2"
            Case "GZ20031"
                用户试题库 = "用户试题库g3"
            Case "GZ20041"
                用户试题库 = "用户试题库gk"
            Case "GZ20042"
                用户试题库 = "用户试题库gk"
            Case "GZ20043"
                用户试题库 = "用户试题库gk"

        End Select

        ' VB compares Nothing equal to an empty string, so an unmatched code exits here and the
        ' grid keeps whatever it showed before.
        If 用户试题库 = Nothing Then
            Exit Sub '用到某一个时候别的年级试题表自己填进去
        Else
            ' The table name comes only from the fixed cases above and goes in unquoted; the
            ' category ID is quoted with doubled single quotes. Rows are limited to 试题资料 values
            ' '试题' or '试卷'. The column list must keep every name that UltraGrid试题_InitializeLayout
            ' and BeforeSelectChange look up, or those lookups throw.
            Dim 用户试题库名称() As String = {"SELECT [OneselfID],[试题分类OneselfID],[添加人OneselfID],[题型],[难度],[适用级别],[添加日期],[添加用户],[添加人姓名],[标题],[试题内容预览],[试题内容],[文理],[文件名],[文件名类型],[分数],[所属试卷名],[提取次数],[提取日期],[审核OneselfID],[审核用户],[审核人姓名],[审核日期],[推荐程度],[选取标志],[屏蔽标志],[日期],[试题资料],[知识点OneselfID],[状态],[是否免费],[出售价格] FROM ", 用户试题库, " where 试题分类OneselfID='", Replace(试题分类OneselfID, "'", "''"), "' and ([试题资料]='试题' or [试题资料]='试卷')"}
            Dim Sqlstr As String = String.Concat(用户试题库名称)
            With ds
                .SqlRemoteCommand = Nothing
                .SqlLocalCommand.CommandText = Sqlstr
                .SqlConnStr = ConnstrUserStr.LocalConnectionString
                .SqlDaTaStr = 用户试题库
                .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text

            End With
            dt = ds.RetrunDataSet
            Me.UltraGrid试题.DataSource = Nothing
            ' Binding raises the grid's InitializeLayout, which hides the columns for the new
            ' data.
            Me.UltraGrid试题.DataSource = dt
        End If
    End Sub
    ''' <summary>
    ''' Passes the current state to the 添加试题 dialog. 试题OneselfID is the last grid row loaded and is
    ''' still Nothing if no row was selected since the form opened. After the modal dialog closes,
    ''' the grid is reloaded with the same code and category so new or edited rows appear.
    ''' </summary>
    Private Sub UltraButton添加修改_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton添加修改.Click
        Dim form As 添加试题
        form = New 添加试题
        form.ConnstrUserStr = Me.ConnstrUserStr
        form.试题OneselfID = Me.试题OneselfID
        form.年级OneselfID = Me.年级OneselfID
        form.试题分类OneselfID = Me.试题分类OneselfID
        form.用户试题库 = 用户试题库

        form.UltraTextEditor知识点OneselfID.Text = Me.UltraTextEditor知识点OneselfID.Text


        form.ShowDialog()
        Get用户试题库(年级OneselfID, 试题分类OneselfID)
    End Sub

    Private Sub UltraButton退出_Click(sender As Object, e As System.EventArgs) Handles UltraButton退出.Click
        Me.AxWebBrowser试题内容.Navigate("about:blank") '可以理解为清空，也可以理解为重新加载一个空白页面以放弃之前的文档加载
        Do Until Me.AxWebBrowser试题内容.ReadyState = SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            System.Windows.Forms.Application.DoEvents()
        Loop
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.RarTemp, False)
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.OfficeFileTemp, False)

        ' Close raises FormClosing, which runs the same blank-and-delete steps again.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the active row into the editors and loads its preview. A selection that arrives while
    ''' a previous load is still pumping messages is cancelled with a notice.
    ''' </summary>
    Private Sub UltraGrid试题_BeforeSelectChange(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid试题.BeforeSelectChange
        If Finished = False Then
            MsgBox("未加载完毕，请稍侯！！")
            e.Cancel = True
            Exit Sub
        End If
        If Not Me.UltraGrid试题.ActiveRow Is Nothing Then
            CreateUpdate = "修改"
            ' Set before the load and reset in Finally, so an exception during loading cannot
            ' leave selection blocked for good.
            Finished = False
            Try
                Dim Index As Integer = Me.UltraGrid试题.ActiveRow.Index
                试题OneselfID = Me.UltraGrid试题.Rows(Index).Cells("OneselfID").Value.ToString
                Me.标题UltraTextEditor.Text = Me.UltraGrid试题.Rows(Index).Cells("标题").Value.ToString
                Me.题型UltraCombo.Text = Me.UltraGrid试题.Rows(Index).Cells("题型").Value.ToString
                Me.难度UltraCombo.Text = Me.UltraGrid试题.Rows(Index).Cells("难度").Value.ToString
                Me.推荐程度UltraComboEditor.Text = Me.UltraGrid试题.Rows(Index).Cells("推荐程度").Value.ToString
                Me.适用级别UltraCombo.Text = Me.UltraGrid试题.Rows(Index).Cells("适用级别").Value.ToString
                Me.适用级别UltraCombo.Text = Me.UltraGrid试题.Rows(Index).Cells("适用级别").Value.ToString
                Me.UltraComboEditor试题资料.Text = Me.UltraGrid试题.Rows(Index).Cells("试题资料").Value.ToString
                Me.UltraNumericEditor分数.Value = Me.UltraGrid试题.Rows(Index).Cells("分数").Value
                Me.UltraComboEditor价格.Value = Me.UltraGrid试题.Rows(Index).Cells("出售价格").Value.ToString
                Me.UltraTextEditor知识点OneselfID.Text = Me.UltraGrid试题.Rows(Index).Cells("知识点OneselfID").Value.ToString


                WinRarFile = Me.UltraGrid试题.Rows(Index).Cells("文件名").Value.ToString
                ' The raw stored content, which SaveWordFromSqlserver writes to disk under the
                ' name read from 文件名 just above.
                FileData = Me.UltraGrid试题.Rows(Index).Cells("试题内容").Value

                Dim WordnType As String
                WordnType = Me.UltraGrid试题.Rows(Index).Cells("文理").Value.ToString
                ' Maps 无, 文 and 理 to option indexes 0, 1 and 2; any other stored value falls back
                ' to 0.
                If WordnType = "无" Then
                    Me.UltraOptionSet文理.ValueList.SelectedIndex = 0
                ElseIf WordnType = "文" Then
                    Me.UltraOptionSet文理.ValueList.SelectedIndex = 1
                ElseIf WordnType = "理" Then
                    Me.UltraOptionSet文理.ValueList.SelectedIndex = 2
                Else
                    Me.UltraOptionSet文理.ValueList.SelectedIndex = 0
                End If
                Dim WordType As String
                WordType = Me.UltraGrid试题.Rows(Index).Cells("文件名类型").Value.ToString
                ' DOC文档 selects option 0 and PPT文档 option 1. Other values select 0 but set
                ' FileType to Nothing, and that Nothing is what the extraction call receives.
                If WordType = "DOC文档" Then '初始化试题类型
                    Me.UltraOptionSet文档.ValueList.SelectedIndex = 0
                    FileType = "DOC文档"
                ElseIf WordType = "PPT文档" Then '初始化试题类型
                    Me.UltraOptionSet文档.ValueList.SelectedIndex = 1 '激活type=1的Radio
                    FileType = "PPT文档"
                Else
                    Me.UltraOptionSet文档.ValueList.SelectedIndex = 0
                    FileType = Nothing
                End If

                ' Must run last because it reads WinRarFile, FileData and FileType, all set above.
                SaveWordFromSqlserver(ConnstrUserStr.RarTemp, ConnstrUserStr.OfficeFileTemp)
            Finally
                Finished = True
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Looks up columns by the names in the SELECT built in Get用户试题库; after these steps only 标题 and
    ''' 文理 remain visible, with 标题 widened to 150.
    ''' </summary>
    Private Sub UltraGrid试题_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid试题.InitializeLayout
        '设置列宽和隐藏字段
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("试题分类OneselfID").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("添加人OneselfID").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("题型").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("难度").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("适用级别").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("添加日期").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("添加人姓名").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("标题").Width = 150
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("试题内容预览").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("试题内容").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("所属试卷名").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("提取次数").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("提取日期").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("审核用户").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("审核人姓名").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("审核日期").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("推荐程度").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("选取标志").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("屏蔽标志").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("日期").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("试题资料").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("分数").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("文件名").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("文件名类型").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("知识点OneselfID").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("状态").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("是否免费").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("出售价格").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("审核OneselfID").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("审核用户").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("审核人姓名").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("审核日期").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("添加人OneselfID").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("添加用户").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("添加人姓名").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("添加日期").Hidden = True
    End Sub

    Private Sub UltraGrid试题_MouseClick(sender As Object, e As MouseEventArgs) Handles UltraGrid试题.MouseClick
    End Sub
    ''' <summary>
    ''' Writes FileData as a file named WinRarFile in the RarTemp folder, hands it to the WinRar
    ''' helper for extraction into OfficeFileTemp, then navigates the browser to the value GetHtml
    ''' builds from the extracted file's path. The folder strings are joined directly to file names,
    ''' so they must end with a path separator.
    ''' </summary>
    Private Sub SaveWordFromSqlserver(ByVal RarTemp As String, ByVal OfficeFileTemp As String)
        Me.AxWebBrowser试题内容.Navigate("about:blank") '可以理解为清空，也可以理解为重新加载一个空白页面以放弃之前的文档加载
        Do Until Me.AxWebBrowser试题内容.ReadyState = SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            System.Windows.Forms.Application.DoEvents()
        Loop
        ' The folders are emptied first because FileMode.CreateNew throws IOException if a file
        ' with that name already exists.
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(RarTemp, False)
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(OfficeFileTemp, False)
        Dim fs As New FileStream(RarTemp & WinRarFile, FileMode.CreateNew)
        Dim binWriter As New BinaryWriter(fs)
        Dim Must_Decomprs As New ExamSystem.Function.WinRar
        ' A FileData of Nothing makes BinaryWriter.Write throw ArgumentNullException.
        binWriter.Write(FileData)
        ' Closing the BinaryWriter also closes the FileStream, so the file is complete before
        ' extraction reads it.
        binWriter.Close()
        ' Reads the ConnstrUserStr folders directly rather than the parameters; the call in
        ' BeforeSelectChange passes those same two folders.
        WordFile = Must_Decomprs.WrarDecompression(ConnstrUserStr.RarTemp, ConnstrUserStr.OfficeFileTemp, WinRarFile, FileType)
        Me.AxWebBrowser试题内容.Navigate(ExamSystem.Function.ExamSystemFileOperation.GetHtml(ConnstrUserStr.HtmlDaTemp, WordFile))
    End Sub

    ''' <summary>
    ''' Hides every column of the question-type combo except 题型, the display member.
    ''' </summary>
    Private Sub 题型UltraCombo_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles 题型UltraCombo.InitializeLayout
        Me.题型UltraCombo.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        Me.题型UltraCombo.DisplayLayout.Bands(0).Columns("排序").Hidden = True
        Me.题型UltraCombo.DisplayLayout.Bands(0).Columns("审核").Hidden = True
        Me.题型UltraCombo.DisplayLayout.Bands(0).Columns("审核用户OneselfID").Hidden = True
        Me.题型UltraCombo.DisplayLayout.Bands(0).Columns("审核用户").Hidden = True
        Me.题型UltraCombo.DisplayLayout.Bands(0).Columns("审核姓名").Hidden = True
        Me.题型UltraCombo.DisplayLayout.Bands(0).Columns("审核日期").Hidden = True
        Me.题型UltraCombo.DisplayLayout.Bands(0).Columns("添加OneselfID").Hidden = True
        Me.题型UltraCombo.DisplayLayout.Bands(0).Columns("添加用户").Hidden = True
        Me.题型UltraCombo.DisplayLayout.Bands(0).Columns("添加姓名").Hidden = True
        Me.题型UltraCombo.DisplayLayout.Bands(0).Columns("添加日期").Hidden = True

    End Sub


    ''' <summary>
    ''' Hides every column of the difficulty combo except 试题难度.
    ''' </summary>
    Private Sub 难度UltraCombo_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles 难度UltraCombo.InitializeLayout
        Me.难度UltraCombo.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        Me.难度UltraCombo.DisplayLayout.Bands(0).Columns("排序").Hidden = True
        Me.难度UltraCombo.DisplayLayout.Bands(0).Columns("审核").Hidden = True
        Me.难度UltraCombo.DisplayLayout.Bands(0).Columns("审核用户OneselfID").Hidden = True
        Me.难度UltraCombo.DisplayLayout.Bands(0).Columns("审核用户").Hidden = True
        Me.难度UltraCombo.DisplayLayout.Bands(0).Columns("审核姓名").Hidden = True
        Me.难度UltraCombo.DisplayLayout.Bands(0).Columns("审核日期").Hidden = True
        Me.难度UltraCombo.DisplayLayout.Bands(0).Columns("添加OneselfID").Hidden = True
        Me.难度UltraCombo.DisplayLayout.Bands(0).Columns("添加用户").Hidden = True
        Me.难度UltraCombo.DisplayLayout.Bands(0).Columns("添加姓名").Hidden = True
        Me.难度UltraCombo.DisplayLayout.Bands(0).Columns("添加日期").Hidden = True
    End Sub

    ''' <summary>
    ''' Hides every column of the 适用级别 combo except 适用级别, including 日期, which only this lookup
    ''' selects.
    ''' </summary>
    Private Sub 适用级别UltraCombo_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles 适用级别UltraCombo.InitializeLayout
        Me.适用级别UltraCombo.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        Me.适用级别UltraCombo.DisplayLayout.Bands(0).Columns("排序").Hidden = True
        Me.适用级别UltraCombo.DisplayLayout.Bands(0).Columns("审核").Hidden = True
        Me.适用级别UltraCombo.DisplayLayout.Bands(0).Columns("审核用户OneselfID").Hidden = True
        Me.适用级别UltraCombo.DisplayLayout.Bands(0).Columns("审核用户").Hidden = True
        Me.适用级别UltraCombo.DisplayLayout.Bands(0).Columns("审核姓名").Hidden = True
        Me.适用级别UltraCombo.DisplayLayout.Bands(0).Columns("审核日期").Hidden = True
        Me.适用级别UltraCombo.DisplayLayout.Bands(0).Columns("日期").Hidden = True
        Me.适用级别UltraCombo.DisplayLayout.Bands(0).Columns("添加OneselfID").Hidden = True
        Me.适用级别UltraCombo.DisplayLayout.Bands(0).Columns("添加用户").Hidden = True
        Me.适用级别UltraCombo.DisplayLayout.Bands(0).Columns("添加姓名").Hidden = True
        Me.适用级别UltraCombo.DisplayLayout.Bands(0).Columns("添加日期").Hidden = True
    End Sub

    ''' <summary>
    ''' Checking sets the price text to 免费 and locks the editor; unchecking only unlocks it, so 免费
    ''' stays until the user changes it.
    ''' </summary>
    Private Sub UltraCheckEditor是否免费_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor是否免费.CheckedChanged
        If Me.UltraCheckEditor是否免费.Checked Then
            Me.UltraComboEditor价格.Text = "免费"
            Me.UltraComboEditor价格.Enabled = False
        Else
            Me.UltraComboEditor价格.Enabled = True
        End If
    End Sub

End Class
