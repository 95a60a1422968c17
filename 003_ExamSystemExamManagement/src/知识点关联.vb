' Shows a tree of question categories that loads from the local database one level at a time. It
' also lists the '资料' rows filed under the chosen category, previews a row's stored file and
' collects picked row IDs into a text box. On load the tree is styled and its root level filled,
' and each expansion fills the children of the node being opened. Activating a deep enough node
' loads the grid from a per-grade table. Selecting a grid row copies its fields into the editors
' and shared fields, then unpacks the stored bytes for the browser preview. The 完毕 button copies
' the collected IDs and the checkbox into public fields for the caller to read.
Imports System.IO
Imports System.Data.SqlClient
Imports ExamSystem.[Function]
Imports ExamSystem.Variables
Imports ExamSystem.Dataset

Imports Word = Microsoft.Office.Interop.Word
Imports System.Reflection

Imports Microsoft.VisualBasic
Imports System.Runtime.InteropServices

Public Class 知识点关联
    ''' <summary>
    ''' Supplies the local connection string and the temp folder paths used for unpacking and
    ''' previewing files.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystemConnUser          '数据库字符串变量
    Public 用户试题参考答案ExaDataset As New System.Data.DataSet
    Public FatherID As String  '知识点所属
    ''' <summary>
    ''' Output fields, filled only when the 完毕 button is clicked.
    ''' </summary>
    Public 知识点string As String
    Public 互相关联 As Boolean
    ''' <summary>
    ''' Indexed by tree level, so it holds levels 0 through 15, one entry per level.
    ''' </summary>
    Dim ClassIfication(15) As String   '试卷名称分解，分解后的地址串  
    Private MeParentNode As Infragistics.Win.UltraWinTree.UltraTreeNode
    Private NodeDataKey As String        '保存回数的DateKey  
    Dim OneselfID As String       '知识点ID
    Dim 年级OneselfID As String
    Dim 试题OneselfID As String
    Dim 试卷名称 As String
    Dim WinRarFile As String   '压缩文件
    Dim WordFile As String
    Dim oDocument As Object
    Dim CreateUpdate As String
    Dim 用户试题库 As String
    Dim 用户试题参考答案表 As String
    Dim 用户试题参考答案表SqlCommstr As String
    Dim FileSize As Integer
    Dim FileData As Byte()
    Dim FileType As String

    ''' <summary>
    ''' Loads a blank page and pumps messages until ReadyState is 4 (complete), so the previewed
    ''' document is no longer shown when the form closes.
    ''' </summary>
    Private Sub 知识点管理_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        AxWebBrowser知识点.Navigate("about:blank")
        Do Until AxWebBrowser知识点.ReadyState = 4
            Application.DoEvents()
        Loop
    End Sub

    Private Sub 知识点管理_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Call InitializeUI()
        Call LoadNodes(Nothing)

    End Sub
    ''' <summary>
    ''' Gives tree levels 0 to 4 their own appearance, and deeper levels keep the defaults; Image
    ''' values are indexes into the tree's image list.
    ''' </summary>
    Private Sub InitializeUI()
        ' Initialize the appearance collection for nodes.
        With UltraTree
            With .Appearances
                .Add("中学")
                With .Item("中学")
                    .Image = 0    ' 分布图
                End With

                .Add("年级")
                With .Item("年级")
                    .Image = 1    ' 分布图
                    .ForeColor = Color.SeaGreen
                End With

                .Add("科目")
                With .Item("科目")
                    .Image = 2    ' 分布图
                    .ForeColor = Color.CornflowerBlue
                End With

                .Add("版本")
                With .Item("版本")
                    .Image = 3    ' 分布图
                    .ForeColor = Color.CornflowerBlue
                End With

                .Add("试卷")
                With .Item("试卷")
                    .Image = 4    '试卷
                    .ForeColor = Color.CornflowerBlue
                End With
            End With
            ' Set overrides for the root level nodes.
            With .NodeLevelOverrides(0)
                ' The indicator shows even before children exist, because children are only
                ' queried when a node is expanded.
                .ShowExpansionIndicator = Infragistics.Win.UltraWinTree.ShowExpansionIndicator.Always
                .NodeDoubleClickAction = Infragistics.Win.UltraWinTree.NodeDoubleClickAction.ToggleExpansion
                .NodeAppearance = UltraTree.Appearances("中学")
                With .SelectedNodeAppearance
                    ' Turn off changes on mouse over and make the text black.
                    .BackColor = Color.Transparent
                    .ForeColor = Color.Black
                End With
            End With
            ' Set overrides for the child nodes.

            ' for each level, set a different default appearance.
            With .NodeLevelOverrides(1)
                .ShowExpansionIndicator = Infragistics.Win.UltraWinTree.ShowExpansionIndicator.Always
                .NodeDoubleClickAction = Infragistics.Win.UltraWinTree.NodeDoubleClickAction.ToggleExpansion
                .NodeAppearance = UltraTree.Appearances("年级")
            End With

            ' for each level, set a different default appearance.
            With .NodeLevelOverrides(2)
                .NodeAppearance = UltraTree.Appearances("科目")
            End With

            ' for each level, set a different default appearance.
            With .NodeLevelOverrides(3)
                .NodeAppearance = UltraTree.Appearances("版本")
            End With

            ' for each level, set a different default appearance.
            With .NodeLevelOverrides(4)
                .NodeAppearance = UltraTree.Appearances("试卷")
            End With
        End With
    End Sub
    ''' <summary>
    ''' With Nothing it clears the tree and adds the root categories (FatherID "0"). Otherwise it
    ''' adds the children of ParentNode, and each node's DataKey becomes the FatherID for the next
    ''' query down.
    ''' </summary>
    Private Sub LoadNodes(ByVal ParentNode As Infragistics.Win.UltraWinTree.UltraTreeNode)
        Dim Node1 As Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim I As Integer
        If ParentNode Is Nothing Then
            UltraTree.Nodes.Clear()
            Dim 用户试题分类_Dataset As System.Data.DataSet = Get用户试题分类("0")
            Dim n As String
            Dim key As String
            Dim nodekey As String
            For I = 0 To 用户试题分类_Dataset.Tables("用户试题分类").Rows.Count - 1
                n = 用户试题分类_Dataset.Tables("用户试题分类").Rows(I).Item("名称").ToString
                key = 用户试题分类_Dataset.Tables("用户试题分类").Rows(I).Item("OneselfID").ToString
                nodekey = 用户试题分类_Dataset.Tables("用户试题分类").Rows(I).Item("OneselfID").ToString
                Node1 = UltraTree.Nodes.Add(key, n)
                Node1.DataKey = nodekey
            Next I

        Else
            ' Children already loaded means this node was expanded before, so it is not queried
            ' again and no duplicates appear. A node with no child rows stays empty and is queried
            ' again on each expansion.
            If ParentNode.Nodes.Count > 0 Then
                Exit Sub
            End If
            Dim 用户试题分类_Dataset As System.Data.DataSet = Get用户试题分类(CStr(ParentNode.DataKey))
            Dim n As String
            Dim key As String
            Dim nodekey As String
            For I = 0 To 用户试题分类_Dataset.Tables("用户试题分类").Rows.Count - 1
                n = 用户试题分类_Dataset.Tables("用户试题分类").Rows(I).Item("名称").ToString
                key = 用户试题分类_Dataset.Tables("用户试题分类").Rows(I).Item("OneselfID").ToString
                nodekey = 用户试题分类_Dataset.Tables("用户试题分类").Rows(I).Item("OneselfID").ToString
                Node1 = ParentNode.Nodes.Add(key, n)
                Node1.DataKey = nodekey
            Next I


        End If
    End Sub
    ''' <summary>
    ''' Returns only the rows whose 试题资料 is '共用' or '试题', with quotes in FatherID doubled inside the
    ''' literal.
    ''' </summary>
    Public Function Get用户试题分类(ByVal FatherID As String) As System.Data.DataSet
        Dim dataset1 As New System.Data.DataSet
        Dim 用户试题分类 As New ExamSystemInDeDataDataset
        With 用户试题分类
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT * FROM  [用户试题分类] where [FatherID]='" & Replace(FatherID, "'", "''") & "' and ([试题资料]='共用' or [试题资料]='试题')"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            ' LoadNodes reads Tables("用户试题分类"), the same name given here, so the two must change
            ' together.
            .SqlDaTaStr = "用户试题分类"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        dataset1 = 用户试题分类.RetrunDataSet
        Return dataset1
    End Function
    ''' <summary>
    ''' Chooses a per-grade table from the 7-character grade ID, then binds the grid to the '资料'
    ''' rows of category meFatherID. For example, "GZ20011" selects 用户试题库g1.
    ''' </summary>
    Public Sub Get用户试题库(ByVal mc年级OneselfID As String, ByVal meFatherID As String)
        Dim 用户试题库_dataset As New ExamSystemInDeDataDataset
        Dim dataset1 As New System.Data.DataSet
        dataset1 = Nothing
        用户试题库 = Nothing
        Select Case mc年级OneselfID
            Case "CX10011"   '小学 一年级 语文
                用户试题库 = "用户试题库c1"
            Case "CX10021"   '小学 二年级 语文
                用户试题库 = "用户试题库c2"
            Case "CX10031"   '小学 三年级 语文
                用户试题库 = "用户试题库c3"
            Case "CX10041"   '小学 四年级 语文
                用户试题库 = "用户试题库c4"
            Case "CX10051"   '小学 五年级 语文
                用户试题库 = "用户试题库c5"
            Case "CX10061"   '小学 六年级 语文
                用户试题库 = "用户试题库c6"
            Case "CX10071"   '小学 七年级 语文
                用户试题库 = "用户试题库c7"
            Case "CX10081"   '小学 八年级 语文
                用户试题库 = "用户试题库c8"
            Case "CX10091"   '小学 九年级 语文
                用户试题库 = "用户试题库c9"
            ' Three grade IDs share one table; the same holds for the GZ2004x case below.
            Case "CX10101", "CX10102", "CX10103"   '小学 中考 
                用户试题库 = "用户试题库ZK"
            Case "GZ20011"   '中学 一年级 语文
                用户试题库 = "用户试题库g1"
            Case "GZ20021"   '中学 二年级 语文
                用户试题库 = "用户试题库g2"
            Case "GZ20031"   '中学 三年级 语文
                用户试题库 = "用户试题库g3"
            Case "GZ20041", "GZ20042", "GZ20043"   '中学 高考 
                用户试题库 = "用户试题库gk"
        End Select
        ' An unmapped grade ID leaves the table name Nothing, so the method returns and the grid
        ' keeps the rows it already had.
        If 用户试题库 = Nothing Then
            Exit Sub
        End If
        ' The table name is joined in directly, but it can only come from the fixed list above.
        ' InitializeLayout and the selection handler refer to these column names, so renaming one
        ' here means changing it there too.
        Dim SqlCommstr As String = "SELECT [OneselfID],[试题分类OneselfID],[添加人OneselfID],[题型],[难度],[适用级别],[添加日期],[添加用户],[添加人姓名],[标题],[试题内容预览],[试题内容]," + _
                                       "[文理],[文件名],[文件名类型],[分数],[所属试卷名],[提取次数],[提取日期],[审核用户],[审核OneselfID],[审核人姓名],[审核日期],[推荐程度],[选取标志],[屏蔽标志],[日期]," + _
                                       "[试题资料],[知识点OneselfID],[状态],[是否免费],[出售价格] " + _
                                       "FROM " & 用户试题库 & _
                                       " where [试题分类OneselfID]='" & Replace(meFatherID, "'", "''") & "' and [试题资料]='资料'"
        With 用户试题库_dataset
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = SqlCommstr
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = 用户试题库
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        dataset1 = 用户试题库_dataset.RetrunDataSet
        UltraGrid试题.DataSource = dataset1
    End Sub

    ''' <summary>
    ''' Copies the active row into the editors and shared fields (试题OneselfID, WinRarFile, FileData,
    ''' FileType), then previews it. Both buttons are enabled only while a row is active.
    ''' </summary>
    Private Sub UltraGrid试题_BeforeSelectChange(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid试题.BeforeSelectChange
        Dim I As Integer
        Dim ComboboxString As Object
        Dim ComboboxFileType As Object
        If Not UltraGrid试题.ActiveRow Is Nothing Then
            CreateUpdate = "修改"
            I = UltraGrid试题.ActiveRow.Index
            试题OneselfID = CStr(UltraGrid试题.Rows(I).Cells("OneselfID").Value)
            UltraTextEditor标题.Text = CStr(UltraGrid试题.Rows(I).Cells("标题").Value)
            UltraTextEditor试题内容预览.Text = CStr(UltraGrid试题.Rows(I).Cells("试题内容预览").Value)
            WinRarFile = CStr(UltraGrid试题.Rows(I).Cells("文件名").Value)
            FileData = DirectCast(UltraGrid试题.Rows(I).Cells("试题内容").Value, Byte())
            ComboboxString = UltraGrid试题.Rows(I).Cells("文理").Value
            ' '无' and any unknown value both select option 0, '文' selects 1 and '理' selects 2.
            If ComboboxString = "无" Then
                Me.UltraOptionSet文理.ValueList.SelectedIndex = 0
            ElseIf ComboboxString = "文" Then
                Me.UltraOptionSet文理.ValueList.SelectedIndex = 1
            ElseIf ComboboxString = "理" Then
                Me.UltraOptionSet文理.ValueList.SelectedIndex = 2
            Else
                Me.UltraOptionSet文理.ValueList.SelectedIndex = 0
            End If
            ComboboxFileType = UltraGrid试题.Rows(I).Cells("文件名类型").Value
            ' Any type other than DOC or PPT shows option 0 but sets FileType to Nothing, and that
            ' value is passed on to decompression.
            If ComboboxFileType = "DOC文档" Then
                Me.UltraOptionSet文档.ValueList.SelectedIndex = 0
                FileType = "DOC文档"
            ElseIf ComboboxFileType = "PPT文档" Then
                Me.UltraOptionSet文档.ValueList.SelectedIndex = 1
                FileType = "PPT文档"
            Else
                Me.UltraOptionSet文档.ValueList.SelectedIndex = 0
                FileType = Nothing
            End If
            ' Must run after the shared fields above are set, because it reads them.
            Call SaveWordFromSqlserver()
            UltraButton关联.Enabled = True
            UltraButton清空.Enabled = True
        Else
            UltraButton关联.Enabled = False
            UltraButton清空.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The steps run in order: blank the browser, empty both temp folders, write the stored
    ''' archive, extract it, and show the page that GetHtml returns.
    ''' </summary>
    Private Sub SaveWordFromSqlserver()
        AxWebBrowser知识点.Navigate("about:blank")
        Do Until AxWebBrowser知识点.ReadyState = 4
            Application.DoEvents()
        Loop
        ' CreateNew fails if the file already exists, so the temp folders are emptied before the
        ' write.
        ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.RarZsdTemp, False)
        ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.OfficeFileZsdTemp, False)
        Dim fs As System.IO.FileStream = New IO.FileStream(ConnstrUserStr.RarZsdTemp & WinRarFile, IO.FileMode.CreateNew)
        Dim bw As System.IO.BinaryWriter = New IO.BinaryWriter(fs)
        bw.Write(FileData)
        bw.Close()
        Dim MyRar As New WinRar
        Dim MyExamSystemFileOperation As New ExamSystemFileOperation
        ' The returned path of the extracted file is kept in WordFile and used as the source for
        ' the HTML preview.
        WordFile = CStr(MyRar.WrarDecompression(ConnstrUserStr.RarZsdTemp, ConnstrUserStr.OfficeFileZsdTemp, WinRarFile, FileType))
        AxWebBrowser知识点.Navigate(CStr(ExamSystemFileOperation.GetHtml(ConnstrUserStr.HtmlZsdTemp, WordFile)))
    End Sub

    ''' <summary>
    ''' Only 标题, 文理, 文件名类型, the four 审核 columns and 日期 stay visible. The hidden columns still hold
    ''' the data that the selection handler reads.
    ''' </summary>
    Private Sub UltraGrid试题_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid试题.InitializeLayout
        With UltraGrid试题.DisplayLayout.Bands(0)
            .Columns("OneselfID").Hidden = True
            .Columns("试题分类OneselfID").Hidden = True
            .Columns("添加人OneselfID").Hidden = True
            .Columns("题型").Hidden = True
            .Columns("难度").Hidden = True
            .Columns("适用级别").Hidden = True
            .Columns("添加日期").Hidden = True
            .Columns("添加用户").Hidden = True
            .Columns("添加人姓名").Hidden = True
            .Columns("试题内容预览").Hidden = True
            .Columns("试题内容").Hidden = True
            .Columns("文件名").Hidden = True
            .Columns("分数").Hidden = True
            .Columns("所属试卷名").Hidden = True
            .Columns("提取次数").Hidden = True
            .Columns("提取日期").Hidden = True
            .Columns("推荐程度").Hidden = True
            .Columns("选取标志").Hidden = True
            .Columns("屏蔽标志").Hidden = True
            .Columns("试题资料").Hidden = True
            .Columns("知识点OneselfID").Hidden = True
            .Columns("状态").Hidden = True
            .Columns("是否免费").Hidden = True
            .Columns("出售价格").Hidden = True
        End With
    End Sub

    Private Sub UltraTree_AfterActivate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles UltraTree.AfterActivate
        ' Stores the node key, with the listed characters removed, in the slot for that node's
        ' level, for className to read.
        ClassIfication(e.TreeNode.Level) = ExamSystemStr.RemoveChar(e.TreeNode.Key, "abcdefghigklmnopqrstuvwxyz0123456789")
        '获取SelectID
        OneselfID = Replace(ExamSystemStr.RemoveOtherChar(e.TreeNode.Key), " ", "") '取消空格
        '获得ID并去除所以其他字符
        If OneselfID.Length < 11 Then  '数字长度为不足一个年级
            UltraButton关联.Enabled = False
            UltraButton清空.Enabled = False
        Else
            UltraButton关联.Enabled = True
            UltraButton清空.Enabled = True
            年级OneselfID = Mid(OneselfID, 1, 7)
            className(e.TreeNode.Level)
            Call Get用户试题库(年级OneselfID, Mid(OneselfID, 1, 14))
        End If
    End Sub
    Private Sub UltraTree_AfterSelect(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles UltraTree.AfterSelect
    End Sub
    ''' <summary>
    ''' Every pass overwrites 试卷名称, so after the loop it equals ClassIfication(Level).
    ''' </summary>
    Private Sub className(ByVal Level As Integer)
        Dim i As Integer
        For i = 0 To Level
            试卷名称 = ClassIfication(i)
        Next i
    End Sub
    ''' <summary>
    ''' Loads the children just before they are shown.
    ''' </summary>
    Private Sub UltraTree_BeforeExpand(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.CancelableNodeEventArgs) Handles UltraTree.BeforeExpand
        LoadNodes(e.TreeNode)
    End Sub

    ''' <summary>
    ''' Puts the current row's ID in front of the existing text with "&amp;" between them, and does
    ''' not check for duplicates. For example, picking A and then B gives "B&amp;A".
    ''' </summary>
    Private Sub UltraButton关联_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton关联.Click
        If UltraTextEditor知识点OneselfID.Text = "" Then
            UltraTextEditor知识点OneselfID.Text = 试题OneselfID
        Else
            UltraTextEditor知识点OneselfID.Text = 试题OneselfID & "&" & UltraTextEditor知识点OneselfID.Text
        End If
    End Sub

    ''' <summary>
    ''' Only copies the values into the public fields and does not close the form.
    ''' </summary>
    Private Sub UltraButton退出_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton完毕.Click
        互相关联 = UltraCheckEditor互相关联.Checked
        知识点string = UltraTextEditor知识点OneselfID.Text
    End Sub

    ''' <summary>
    ''' Clears the collected IDs; the public output fields keep their values until 完毕 is clicked
    ''' again.
    ''' </summary>
    Private Sub UltraButton清空_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton清空.Click
        UltraTextEditor知识点OneselfID.Text = ""
    End Sub
End Class
