' Edits knowledge-point records: it loads a category tree from 用户试题分类, lists the '资料' records of a
' selected category from a per-code question-bank table, and lets the user create, edit, save or
' delete a record whose content is an Office document shown in an embedded web browser. Activating
' a tree node whose key has at least 11 characters picks the table through Get用户试题库 and fills the
' grid. Selecting a grid row unpacks the stored archive bytes to a temp file and opens it in the
' browser, and NavigateComplete2 captures the hosted document object so instertDatabase can save
' it, compress it and write it back. Handlers share state through fields such as 试题OneselfID,
' 用户试题库, CreateUpdate, WinRarFile and FileData. Before temp files are deleted or replaced, the
' browser is first navigated to about:blank and pumped until complete.
Imports System.IO
Imports System.Data.SqlServerCe
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinGrid
Imports System.Reflection
Imports Microsoft.Office.Interop

Imports ExamSystem.Variables
Imports ExamSystem.Dataset
Imports ExamSystem.DataUpdate
Imports ExamSystem.[Function]
Imports ExamSystem.Encryption


Public Class 知识点管理
    ''' <summary>
    ''' Public so callers can set it before showing the form; it supplies the local connection
    ''' string, both temp directories, the template path, the current date and the logged-in user in
    ''' row 0 of 用户表, and 添加试题 hands the same object to 试题管理.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystemConnUser()
    Public 知识点OneselfID As String

    ''' <summary>
    ''' Holds the text of the last activated node at each tree level, indexed by level (slots 0 to
    ''' 15); className joins slots 0 through the active level into the breadcrumb caption.
    ''' </summary>
    Private ClassIfication(15) As String
    Private MeParentNode As UltraTreeNode
    Private NodeDataKey As String

    ''' <summary>
    ''' Key of the active tree node; it is also the prefix of new record IDs in CreackNews and the
    ''' filter in Get用户试题库.
    ''' </summary>
    Private 试题分类OneselfID As String
    ''' <summary>
    ''' The first 7 characters of 试题分类OneselfID, which Get用户试题库 maps to a table name.
    ''' </summary>
    Private 年级OneselfID As String

    ''' <summary>
    ''' ID of the record being edited, or the ID generated by CreackNews for a new one; used as the
    ''' key for both UPDATE and DELETE.
    ''' </summary>
    Private 试题OneselfID As String
    Private 试卷名称 As String
    ''' <summary>
    ''' Creator ID copied from the selected grid row; compared with the current user to block
    ''' editing or deleting other users' records.
    ''' </summary>
    Private 添加人OneselfID As String

    ''' <summary>
    ''' Archive file name relative to RarZsdTemp; it is stored in the 文件名 column and reused to
    ''' rebuild the archive when a row is selected.
    ''' </summary>
    Private WinRarFile As String  'word文件另存为一个rar文件
    Private WordFile As String
    ''' <summary>
    ''' Late-bound document object of the current browser page, set in NavigateComplete2 and cast to
    ''' Word.Document in instertDatabase.
    ''' </summary>
    Private oDocument As Object

    ''' <summary>
    ''' The values actually assigned are "新建" in CreackNews and "修改" on grid selection;
    ''' instertDatabase chooses INSERT or UPDATE from it.
    ''' </summary>
    Private CreateUpdate As String    '建立新试题 | 修改试题
    ''' <summary>
    ''' Table name chosen by Get用户试题库; delete and save statements are built against whichever table
    ''' was last loaded.
    ''' </summary>
    Private 用户试题库 As String
    Private 用户试题参考答案表 As String
    Private 用户试题参考答案表SqlCommstr As String

    Private FileSize As Integer
    Private FileData As Byte()
    ''' <summary>
    ''' Re-entrancy guard: while false, grid selection changes are cancelled so a row that is still
    ''' loading cannot be interrupted by another selection.
    ''' </summary>
    Private execution As Boolean
    ''' <summary>
    ''' Document type of the selected row, passed to WrarDecompression; Nothing when the row's 文件名类型
    ''' is unrecognised.
    ''' </summary>
    Private FileType As String
    Private ExamSystemDataSet As New ExamSystemDataSet
    Private 用户试题分类TableAdapter As New ExamSystemDataSetTableAdapters.用户试题分类TableAdapter
    Private 用户试题分类BindingSource As New BindingSource
    ''' <summary>
    ''' Reviewer ID from the selected row; a non-empty value blocks editing and deleting for users
    ''' without the leading "1" in 权限.
    ''' </summary>
    Private 审核OneselfID As String

    ''' <summary>
    ''' Unloads the hosted document before the form closes, pumping messages with DoEvents until the
    ''' browser reports READYSTATE_COMPLETE.
    ''' </summary>
    Private Sub 知识点管理_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.AxWebBrowser知识点.Navigate("about:blank")
        While AxWebBrowser知识点.ReadyState <> SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            System.Windows.Forms.Application.DoEvents()
        End While
    End Sub

    ''' <summary>
    ''' Order matters: the category table must be filled before LoadNodes, because GetDataView
    ''' filters that in-memory table, and execution is set only at the end so grid selections are
    ''' ignored during start-up.
    ''' </summary>
    Private Sub 知识点管理_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        UltraButton保存知识点.Enabled = False
        UltraButton添加试题.Enabled = False
        UltraButton新建知识点.Enabled = False
        Get用户试题分类()
        Me.InitializeUI()
        Me.LoadNodes(Nothing)

        execution = True
    End Sub

    ''' <summary>
    ''' Registers one named appearance per tree level and assigns it to levels 0 to 4; levels 0 and
    ''' 1 use CheckOnExpand, so an expansion indicator shows until the node is expanded and
    ''' BeforeExpand loads its real children.
    ''' </summary>
    Private Sub InitializeUI()
        With UltraTree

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

            ' 设置节点深度设置 '
            With .NodeLevelOverrides(0)
                .ShowExpansionIndicator = Infragistics.Win.UltraWinTree.ShowExpansionIndicator.CheckOnExpand
                .NodeDoubleClickAction = Infragistics.Win.UltraWinTree.NodeDoubleClickAction.ToggleExpansion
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
    ''' Lazily builds the tree: with Nothing it clears the tree and adds the roots (FatherID '0');
    ''' otherwise it reloads only the children of ParentNode. Each node gets OneselfID as both Key
    ''' and DataKey: AfterActivate reads Key, and the next expansion reads DataKey as the FatherID
    ''' to filter on.
    ''' </summary>
    Private Sub LoadNodes(ByVal ParentNode As UltraTreeNode)

        Dim sampleNode As UltraTreeNode
        Dim nodeView As New DataView()
        Dim I As Integer
        Dim Mc As String
        Dim Oneself_ID As String
        Dim Recid As String

        If ParentNode Is Nothing Then
            UltraTree.Nodes.Clear()

            nodeView = GetDataView("0")  '获得“FatherID=0”的所有分类
            For I = 0 To nodeView.Count - 1
                Mc = nodeView(I).Row("名称").ToString
                Oneself_ID = nodeView(I).Row("OneselfID").ToString
                Recid = nodeView(I).Row("OneselfID").ToString

                sampleNode = UltraTree.Nodes.Add(Oneself_ID, Mc)
                sampleNode.DataKey = Recid
            Next
        Else
            ' Children are cleared first because BeforeExpand calls this on every expansion, and
            ' re-adding them would duplicate nodes.
            If ParentNode.Nodes.Count > 0 Then
                ParentNode.Nodes.Clear()
            End If

            nodeView = GetDataView(ParentNode.DataKey) '根据ParentNode.DataKey取得“FatherID=ParentNode.DataKey”的所有分类
            For I = 0 To nodeView.Count - 1
                Mc = nodeView(I).Row("名称").ToString
                Oneself_ID = nodeView(I).Row("OneselfID").ToString
                Recid = nodeView(I).Row("OneselfID").ToString

                sampleNode = ParentNode.Nodes.Add(Oneself_ID, Mc)
                sampleNode.DataKey = Recid
            Next
        End If

    End Sub

    ''' <summary>
    ''' Returns the table's DefaultView with a new RowFilter, so every call re-filters the same
    ''' shared view; callers must read the rows before calling again. For example, FatherID "0"
    ''' gives the filter FatherID='0'.
    ''' </summary>
    Private Function GetDataView(ByVal FatherID As String)
        Dim ds As New System.Data.DataSet()
        Dim dv As New DataView

        dv = ExamSystemDataSet.Tables("用户试题分类").DefaultView
        dv.RowFilter = "FatherID=" + "'" + FatherID + "'"
        Return dv
    End Function

    ''' <summary>
    ''' Loads all categories into the dataset once; later expansions filter this copy and do not
    ''' query the database again.
    ''' </summary>
    Private Sub Get用户试题分类()
        用户试题分类TableAdapter.Fill(ExamSystemDataSet.用户试题分类)
        用户试题分类BindingSource.DataSource = ExamSystemDataSet
        用户试题分类BindingSource.DataMember = "用户试题分类"
    End Sub

    ''' <summary>
    ''' Maps the 7-character code to one question-bank table and binds the grid to that category's
    ''' '资料' rows. For example, a code of "CX10011" selects 用户试题库c1, and any of "GZ20041", "GZ20042"
    ''' or "GZ20043" selects 用户试题库gk. An unmatched code leaves 用户试题库 as Nothing, and the method
    ''' returns without touching the grid.
    ''' </summary>
    Public Sub Get用户试题库(ByVal mc年级OneselfID As String, ByVal 试题分类OneselfID As String)
        Dim InUpDelSelClass As New ExamSystemInDeDataDataset()
        Dim ds As New System.Data.DataSet
        ds = Nothing
        Dim SqlCommstr As String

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
        ' In Visual Basic, comparing a String with = Nothing is also true for an empty string, so
        ' both cases exit here.
        If 用户试题库 = Nothing Then Exit Sub

        ' InitializeLayout addresses many of these columns by name, and BeforeSelectChange reads
        ' several hidden ones, so this column list must stay in step with both.
        SqlCommstr = "SELECT [OneselfID],[试题分类OneselfID],[添加人OneselfID],[标题],[题型],[难度],[适用级别],[添加日期],[添加用户],[添加人姓名],[试题内容预览],[文理],[试题内容],[文件名],[文件名类型],[分数],[所属试卷名],[提取次数],[提取日期],[审核OneselfID],[审核用户],[审核人姓名],[审核日期],[推荐程度],[选取标志],[屏蔽标志],[日期],[试题资料],[知识点OneselfID],[状态],[是否免费],[出售价格] " + "FROM " + 用户试题库 + " where [试题分类OneselfID]='" + 试题分类OneselfID + "' and [试题资料]='资料'"

        With InUpDelSelClass
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = SqlCommstr
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = 用户试题库
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        ' The grid is bound to the whole DataSet and shows its first table as band 0.
        ds = InUpDelSelClass.RetrunDataSet()
        UltraGrid试题.DataSource = ds
    End Sub

    ''' <summary>
    ''' Users whose 权限 starts with "1" skip both checks. Other users cannot delete a record created
    ''' by someone else while in edit mode, and cannot delete a reviewed record. The owner check
    ''' applies only when CreateUpdate is "修改".
    ''' </summary>
    Private Sub UltraButton册除_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton册除.Click
        If Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 1, 1) <> "1" Then
            If (CreateUpdate = "修改") And ConnstrUserStr.用户表.Rows(0).Item("OneselfID") <> 添加人OneselfID Then
                MsgBox("对不起,你不能删除别人录入的资料!!")
                Exit Sub
            End If
            If Len(审核OneselfID) > 0 Then
                MsgBox("对不起,资料已审核,请与管理员联系!!")
                Exit Sub
            End If
        End If
        Dim um As New ExamSystemInDeDataDataset()
        With um
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "DELETE FROM " & 用户试题库 & " WHERE OneselfID=@OneselfID"
            .SqlLocalCommand.Parameters.Add("@OneselfID", SqlDbType.NVarChar, 50)
            ' A Nothing ID is sent as an empty string, so the DELETE runs with an empty key.
            .SqlLocalCommand.Parameters("@OneselfID").Value = If(试题OneselfID, "")
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = 用户试题库
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
            .InUpSelectDelData()
        End With

        ' Disables saving and adding questions, as the item is gone, reloads the list so the deleted
        ' row disappears, then clears the browser and fields.
        UltraButton保存知识点.Enabled = False
        UltraButton添加试题.Enabled = False
        ' Reloads the same category from the same table, so the deleted row drops out of the grid.
        Me.Get用户试题库(年级OneselfID, 试题分类OneselfID)

        Me.AxWebBrowser知识点.Navigate("about:blank")
        While AxWebBrowser知识点.ReadyState <> SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            System.Windows.Forms.Application.DoEvents()
        End While

        UltraTextEditor标题.Text = ""
        UltraTextEditor试题内容预览.Text = ""
    End Sub

    ''' <summary>
    ''' The permission checks run only for an existing record. Any exception inside them is
    ''' discarded, and the save continues.
    ''' </summary>
    Private Sub UltraButton保存试题_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton保存知识点.Click

        If CreateUpdate = "修改" Then
            Try
                If Mid(ConnstrUserStr.用户表.Rows(0).Item("权限"), 1, 1) <> "1" Then
                    If (CreateUpdate = "修改") And ConnstrUserStr.用户表.Rows(0).Item("OneselfID") <> 添加人OneselfID Then
                        MsgBox("对不起,你不能修改别人录入的资料!!")
                        Exit Sub
                    End If
                    If 审核OneselfID.Length > 0 Then
                        MsgBox("对不起,资料已审核,请与管理员联系!!")
                        Exit Sub
                    End If
                End If

            Catch ex As Exception

            End Try
        End If

        ' Disables both buttons before saving so they cannot be pressed again while the save pumps
        ' messages.
        UltraButton保存知识点.Enabled = False
        UltraButton添加试题.Enabled = False
        ' The database is written first, and the grid is reloaded afterwards so it shows the saved
        ' row.
        Me.instertDatabase()
        Me.Get用户试题库(年级OneselfID, 试题分类OneselfID)
        AxWebBrowser知识点.ExecWB(SHDocVw.OLECMDID.OLECMDID_SAVE, SHDocVw.OLECMDEXECOPT.OLECMDEXECOPT_DONTPROMPTUSER)

        Me.AxWebBrowser知识点.Navigate("about:blank")
        While AxWebBrowser知识点.ReadyState <> SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            System.Windows.Forms.Application.DoEvents()
        End While

        UltraTextEditor标题.Text = ""
        UltraTextEditor试题内容预览.Text = ""
        UltraButton保存知识点.Enabled = False
        UltraButton添加试题.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the hosted document, unloads it from the browser so the file can be read, compresses
    ''' WordFile into an archive in RarZsdTemp, and reads the archive bytes. It then runs an INSERT
    ''' or UPDATE chosen by CreateUpdate and empties both temp directories. oDocument must hold a
    ''' Word document from NavigateComplete2, and WordFile must be the path of that file.
    ''' </summary>
    Private Sub instertDatabase()
        Dim oMissing As Object = Missing.Value
        Dim oDoc As Word.Document = Nothing
        oDoc = oDocument
        oDoc.Save()

        Me.AxWebBrowser知识点.Navigate("about:blank")
        While AxWebBrowser知识点.ReadyState <> SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            System.Windows.Forms.Application.DoEvents()
        End While

        Dim WinRar As New WinRar()

        WinRarFile = WinRar.WrarCompression(Me.ConnstrUserStr.RarZsdTemp, Me.ConnstrUserStr.OfficeFileZsdTemp, WordFile)

        ' Reads the whole archive into FileData; the length is stored in an Integer, so archives
        ' are limited to Integer range.
        Dim oFS As New IO.FileStream(Me.ConnstrUserStr.RarZsdTemp + WinRarFile, IO.FileMode.Open)
        Dim oBR As New IO.BinaryReader(oFS)
        FileSize = oFS.Length
        FileData = oBR.ReadBytes(FileSize)
        oBR.Close()

        Dim SqlCommstr As String

        SqlCommstr = Nothing

        ' If CreateUpdate is neither value, SqlCommstr stays Nothing.
        Select Case CreateUpdate
            Case "新建"
                SqlCommstr = "INSERT INTO [" + 用户试题库 + "]([OneselfID],[试题分类OneselfID],[添加人OneselfID]," + _
                                                         "[添加用户],[添加人姓名],[标题],[试题内容预览],[文理],[试题内容]," + _
                                                         "[文件名],[文件名类型],[试题资料],[添加日期]) " + _
                                                         " VALUES (@OneselfID,@试题分类OneselfID,@添加人OneselfID,@添加用户,@添加人姓名,@标题,@试题内容预览,@文理,@试题内容,@文件名,@文件名类型,@试题资料,@添加日期)"

            ' The UPDATE leaves 文件名类型 unchanged. Its parameter is still added below because both
            ' statements share one parameter list.
            Case "修改"
                SqlCommstr = "UPDATE [" + 用户试题库 + "] set " + _
                                     "[试题分类OneselfID]=@试题分类OneselfID," + _
                                     "[添加人OneselfID]=@添加人OneselfID," + _
                                     "[添加用户]=@添加用户," + _
                                     "[添加人姓名]=@添加人姓名," + _
                                     "[标题]=@标题," + _
                                     "[试题内容]=@试题内容," + _
                                     "[文件名]=@文件名," + _
                                     "[试题资料]=@试题资料," + _
                                     "[试题内容预览]=@试题内容预览," + _
                                     "[文理]=@文理," + _
                                     "[添加日期]=@添加日期" + _
                                     "  where [OneselfID]=@OneselfID"
        End Select

        Dim InUpDelSelClass As New ExamSystemInDeDataDataset()

        With InUpDelSelClass
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = SqlCommstr
            ' Every parameter is added whether or not the chosen statement uses it.
            .SqlLocalCommand.Parameters.Add("@OneselfID", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@试题分类OneselfID", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@添加人OneselfID", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@添加用户", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@添加人姓名", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@标题", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@试题内容预览", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@试题内容", SqlDbType.Image)
            .SqlLocalCommand.Parameters.Add("@文件名", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@试题资料", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@添加日期", SqlDbType.DateTime, 50)
            .SqlLocalCommand.Parameters.Add("@文件名类型", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@文理", SqlDbType.NVarChar, 50)

            .SqlLocalCommand.Parameters("@OneselfID").Value = 试题OneselfID
            .SqlLocalCommand.Parameters("@试题分类OneselfID").Value = 试题分类OneselfID
            ' The current user becomes 添加人 on both insert and update, and 添加日期 is reset on every
            ' save.
            .SqlLocalCommand.Parameters("@添加人OneselfID").Value = ConnstrUserStr.用户表.Rows(0).Item("OneselfID")
            .SqlLocalCommand.Parameters("@添加用户").Value = ConnstrUserStr.用户表.Rows(0).Item("用户名")
            .SqlLocalCommand.Parameters("@添加人姓名").Value = ConnstrUserStr.用户表.Rows(0).Item("姓名")
            .SqlLocalCommand.Parameters("@标题").Value = UltraTextEditor标题.Text
            .SqlLocalCommand.Parameters("@试题内容预览").Value = UltraTextEditor试题内容预览.Text
            .SqlLocalCommand.Parameters("@试题内容").Value = FileData
            .SqlLocalCommand.Parameters("@文件名").Value = WinRarFile
            .SqlLocalCommand.Parameters("@试题资料").Value = "资料"
            ' The date is formatted to whole seconds as text before being given to the DateTime
            ' parameter.
            .SqlLocalCommand.Parameters("@添加日期").Value = Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss")
            ' If no option is selected, SelectedItem is Nothing and ToString throws, so the catch
            ' falls back to "DOC文档" here and to "无" for 文理.
            Try
                .SqlLocalCommand.Parameters("@文件名类型").Value = UltraOptionSet文档.ValueList.SelectedItem.ToString
            Catch ex As Exception
                .SqlLocalCommand.Parameters("@文件名类型").Value = "DOC文档"
            End Try
            Try
                .SqlLocalCommand.Parameters("@文理").Value = UltraOptionSet文理.ValueList.SelectedItem.ToString
            Catch ex As Exception
                .SqlLocalCommand.Parameters("@文理").Value = "无"
            End Try

            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = 用户试题库
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
            .InUpSelectDelData()
        End With
        ' The caption signals completion and is set back to "保存知识点" when a new record is started
        ' or a row is selected.
        UltraButton保存知识点.Text = "保存完毕"
        ' Temp files are removed only after the bytes have been written to the database.
        ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.RarZsdTemp, False)
        ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.OfficeFileZsdTemp, False)
    End Sub

    ''' <summary>
    ''' Empties the Office temp directory before CreackNews copies the template into it, then
    ''' enables saving and adding.
    ''' </summary>
    Private Sub UltraButton新建试题_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton新建知识点.Click
        ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.OfficeFileZsdTemp, False)
        Me.CreackNews()
        UltraButton保存知识点.Enabled = True
        UltraButton添加试题.Enabled = True
        UltraButton保存知识点.Text = "保存知识点"
    End Sub
    ''' <summary>
    ''' Starts a new record. The ID is the category key plus ExamSystemStr.GetTimeOneself(10). The
    ''' template is copied to a randomly named file that keeps the template's extension, overwriting
    ''' any existing file. oDocument is cleared so an older document cannot be saved by mistake, and
    ''' the Navigate call leads NavigateComplete2 to set it again.
    ''' </summary>
    Private Sub CreackNews()
        Me.AxWebBrowser知识点.Navigate("about:blank")
        While AxWebBrowser知识点.ReadyState <> SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            System.Windows.Forms.Application.DoEvents()
        End While
        CreateUpdate = "新建"
        试题OneselfID = 试题分类OneselfID + ExamSystemStr.GetTimeOneself(10)
        UltraTextEditor标题.Text = Nothing
        UltraTextEditor试题内容预览.Text = Nothing

        WordFile = ConnstrUserStr.OfficeFileZsdTemp + ExamSystemStr.ReturnRandomString() + Path.GetExtension(ConnstrUserStr.OfficeFileTemplate)
        System.IO.File.Copy(ConnstrUserStr.OfficeFileTemplate, WordFile, True)
        oDocument = Nothing
        Me.AxWebBrowser知识点.Navigate(WordFile)


    End Sub

    Private Sub UltraButton退出_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton退出.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Records the node text at its level, rebuilds the breadcrumb, and takes the node key as the
    ''' category. A key such as "CX10011ABCD" (11 characters) enables New, gives the code "CX10011"
    ''' and loads 用户试题库c1. Shorter keys disable New and leave the grid as it was.
    ''' </summary>
    Private Sub UltraTree_AfterActivate(sender As Object, e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles UltraTree.AfterActivate
        ClassIfication(e.TreeNode.Level) = e.TreeNode.Text
        className(e.TreeNode.Level)
        UltraTilePanel试题.Tiles("UltraTile知识点").Caption = "知识点分类:" + e.TreeNode.Text
        试题分类OneselfID = e.TreeNode.Key
        If 试题分类OneselfID.Length >= 11 Then
            UltraButton新建知识点.Enabled = True
            年级OneselfID = Mid(试题分类OneselfID, 1, 7)
            Me.Get用户试题库(年级OneselfID, 试题分类OneselfID)

        Else
            UltraButton新建知识点.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the caption from slot 0 up to Level. For example, Level 2 with slot texts A, B and
    ''' C gives "知识点分类:&gt;&gt;A&gt;&gt;B&gt;&gt;C". Deeper slots left over from earlier selections
    ''' are ignored.
    ''' </summary>
    Private Sub className(ByVal Level As Integer)
        Dim i As Integer = 0
        UltraTilePanel2.Tiles("UltraTile2").Caption = "知识点分类:"
        While i <= Level
            UltraTilePanel2.Tiles("UltraTile2").Caption = UltraTilePanel2.Tiles("UltraTile2").Caption + ">>" & ClassIfication(i)
            i += 1
        End While

    End Sub

    ''' <summary>
    ''' Children are rebuilt from the in-memory dataset on every expansion.
    ''' </summary>
    Private Sub UltraTree_BeforeExpand(sender As Object, e As Infragistics.Win.UltraWinTree.CancelableNodeEventArgs) Handles UltraTree.BeforeExpand
        Me.LoadNodes(e.TreeNode)
    End Sub

    Private Sub UltraTree_AfterSelect(sender As Object, e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles UltraTree.AfterSelect
    End Sub

    ''' <summary>
    ''' Loads the active row into the editor before the selection changes. execution is cleared for
    ''' the whole load, because SaveWordFromSqlserver pumps messages, and any selection change
    ''' raised meanwhile is cancelled. The Finally block restores the flag even if loading throws.
    ''' </summary>
    Private Sub UltraGrid试题_BeforeSelectChange(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid试题.BeforeSelectChange
        If Not execution Then
            e.Cancel = True
        Else
            If Not UltraGrid试题.ActiveRow Is Nothing Then
                execution = False
                Try
                    CreateUpdate = "修改"

                    Dim Int行 As Integer
                    Int行 = UltraGrid试题.ActiveRow.Index

                    试题OneselfID = UltraGrid试题.Rows(Int行).Cells("OneselfID").Value

                    UltraTextEditor标题.Text = UltraGrid试题.Rows(Int行).Cells("标题").Value
                    UltraTextEditor试题内容预览.Text = UltraGrid试题.Rows(Int行).Cells("试题内容预览").Value


                    ' Maps the stored 文理 text to an option index; unknown values fall back to
                    ' index 0.
                    Select Case UltraGrid试题.Rows(Int行).Cells("文理").Value
                        Case "无"
                            UltraOptionSet文理.ValueList.SelectedIndex = 0
                        Case "文"
                            UltraOptionSet文理.ValueList.SelectedIndex = 1
                        Case "理"
                            UltraOptionSet文理.ValueList.SelectedIndex = 2
                        Case Else
                            UltraOptionSet文理.ValueList.SelectedIndex = 0
                    End Select

                    ' The document type sets both the option and FileType. Unknown values select
                    ' the DOC option but leave FileType as Nothing for decompression.
                    Select Case UltraGrid试题.Rows(Int行).Cells("文件名类型").Value
                        Case "DOC文档"
                            UltraOptionSet文档.ValueList.SelectedIndex = 0
                            FileType = "DOC文档"
                        Case "PPT文档"
                            UltraOptionSet文档.ValueList.SelectedIndex = 1
                            FileType = "PPT文档"
                        Case Else
                            UltraOptionSet文档.ValueList.SelectedIndex = 0
                            FileType = Nothing
                    End Select
                    添加人OneselfID = UltraGrid试题.Rows(Int行).Cells("添加人OneselfID").Value.ToString
                    审核OneselfID = UltraGrid试题.Rows(Int行).Cells("审核OneselfID").Value.ToString
                    ' The archive name and bytes are kept so SaveWordFromSqlserver can rebuild the
                    ' archive file on disk.
                    WinRarFile = UltraGrid试题.Rows(Int行).Cells("文件名").Value
                    FileData = UltraGrid试题.Rows(Int行).Cells("试题内容").Value
                    Me.SaveWordFromSqlserver()

                    UltraButton保存知识点.Enabled = True
                    UltraButton添加试题.Enabled = True
                    UltraButton保存知识点.Text = "保存知识点"
                Finally
                    execution = True
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unloads the browser page, empties both temp directories, writes FileData to RarZsdTemp under
    ''' WinRarFile, extracts it into the Office temp directory and opens the extracted file.
    ''' CreateNew throws if the file exists, which the emptied directory prevents. The returned path
    ''' becomes WordFile, which instertDatabase compresses again on save.
    ''' </summary>
    Private Sub SaveWordFromSqlserver()
        Me.AxWebBrowser知识点.Navigate("about:blank")
        While AxWebBrowser知识点.ReadyState <> SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            System.Windows.Forms.Application.DoEvents()
        End While
        ExamSystemFileOperation.DeleteDirFile(Me.ConnstrUserStr.RarZsdTemp, False)
        ExamSystemFileOperation.DeleteDirFile(Me.ConnstrUserStr.OfficeFileZsdTemp, False)

        Dim oFS As New IO.FileStream(Me.ConnstrUserStr.RarZsdTemp + WinRarFile, IO.FileMode.CreateNew)
        Dim oBW As New IO.BinaryWriter(oFS)
        oBW.Write(FileData)
        oBW.Close()

        Dim WinRar As New WinRar()
        WordFile = WinRar.WrarDecompression(Me.ConnstrUserStr.RarZsdTemp, Me.ConnstrUserStr.OfficeFileZsdTemp, WinRarFile, FileType)
        Me.AxWebBrowser知识点.Navigate(WordFile)

    End Sub

    ''' <summary>
    ''' After these settings the visible columns are 标题, 添加日期, 添加用户 and 文理. Hidden columns still
    ''' hold the values that BeforeSelectChange reads.
    ''' </summary>
    Private Sub UltraGrid试题_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid试题.InitializeLayout
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("试题分类OneselfID").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("题型").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("难度").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("适用级别").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("标题").Width = 300
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("试题内容预览").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("试题内容").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("文件名").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("文件名类型").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("文理").Width = 50
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("分数").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("所属试卷名").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("提取次数").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("提取日期").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("推荐程度").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("选取标志").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("屏蔽标志").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("日期").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("试题资料").Hidden = True

        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("知识点OneselfID").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("状态").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("是否免费").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("出售价格").Hidden = True

        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("审核OneselfID").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("审核用户").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("审核人姓名").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("审核日期").Hidden = True

        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("添加人OneselfID").Hidden = True
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("添加用户").Width = 50
        Me.UltraGrid试题.DisplayLayout.Bands(0).Columns("添加人姓名").Hidden = True

    End Sub

    ''' <summary>
    ''' Opens 试题管理 modally, passing the current record ID into its 知识点OneselfID editor and sharing
    ''' the same connection object. The button is enabled only after New or a row selection, so
    ''' 试题OneselfID is set by then.
    ''' </summary>
    Private Sub UltraButton添加试题_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton添加试题.Click
        Dim 试题管理 = New 试题管理
        试题管理.UltraTextEditor知识点OneselfID.Text = 试题OneselfID
        试题管理.ConnstrUserStr = Me.ConnstrUserStr
        试题管理.ShowDialog()
    End Sub

    Private Sub AxWebBrowser知识点_Enter(sender As System.Object, e As System.EventArgs) Handles AxWebBrowser知识点.Enter

    End Sub

    ''' <summary>
    ''' Reads the Document property of the navigated browser object by late-bound reflection and
    ''' keeps it in oDocument. For an Office file this is the hosted document object, and for
    ''' about:blank it is the blank page's document. The ActiveX control's Application object is
    ''' then assigned back to e.pDisp.
    ''' </summary>
    Private Sub AxWebBrowser知识点_NavigateComplete2(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_NavigateComplete2Event) Handles AxWebBrowser知识点.NavigateComplete2

        Dim fw = e.pDisp 'the object
        Dim fobj As Object = fw

        'call the Document property of the object
        oDocument = fobj.GetType.InvokeMember("Document", BindingFlags.GetProperty, Nothing, fobj, Nothing)
        'copy the reference back to ActiveX.
        e.pDisp = AxWebBrowser知识点.Application
    End Sub

End Class
