' Creates or edits one exam question together with its reference answers. The question body is a
' document file shown in the embedded browser and stored as the bytes of a file built under
' RarTemp; the answers are rows of a per-grade answer table held in 用户试题参考答案ExaDataset and edited
' through the grid and five bound editors. Load uses 年级OneselfID to pick the question and answer
' tables, then Get用户试题库 either loads the stored question into the editors and temp folders (mode
' "修改") or falls back to ADD试题, which starts from a blank copy of the template (mode "新建"). Saving
' writes the question row in instertDatabase, optionally back-links knowledge points, then pushes
' the pending answer changes through SaveDateSet and reloads them. Steps that delete, read or
' replace the shown file first send the browser to about:blank and pump messages until it
' completes, so the loaded document no longer holds the file.
Option Strict Off
''' <summary>
''' Load reads 年级OneselfID, 试题分类OneselfID and 试题OneselfID, so they have to be set before the form
''' loads. A Nothing 年级OneselfID leaves the form with no question, no answer table and unbound
''' answer editors.
''' </summary>
Public Class 添加试题
    ''' <summary>
    ''' Late-bound document object, which Option Strict Off allows as an untyped field.
    ''' NavigateComplete2 replaces it on every navigation, about:blank included. instertDatabase
    ''' calls Save on it, so it must still be the document loaded from WordFile when a save starts.
    ''' </summary>
    Dim oDocument
    ''' <summary>
    ''' Settings object that supplies the connection string, the RarTemp, OfficeFileTemp, RarDaTemp
    ''' and OfficeFileDATemp folders, the template file, the current user and the current date. The
    ''' same instance is handed to the child dialogs.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystem.Variables.ExamSystemConnUser
    '从试题列表传过来
    Public 试题OneselfID As String
    '从知识点分类传过来的
    Public 年级OneselfID As String
    ''' <summary>
    ''' Category id of the question. It is the prefix of the ids ADD试题 generates, the filter of the
    ''' paper combo, and the value saved in 试题分类OneselfID.
    ''' </summary>
    Public 试题分类OneselfID As String
    ''' <summary>
    ''' Question table name chosen from the grade in Get用户试题库. It stays Nothing for a grade the
    ''' Select does not list, and instertDatabase splices it into its INSERT or UPDATE.
    ''' </summary>
    Public 用户试题库 As String
    Dim ClassIfication(15) As String
    Dim MeParentNode As Infragistics.Win.UltraWinTree.UltraTreeNode
    Dim NodeDataKey As String
    Dim 试卷名称 As String
    ''' <summary>
    ''' Name of the stored question file relative to RarTemp. It is read from the 文件名 column in edit
    ''' mode, replaced by the WrarCompression result in instertDatabase, and saved back to 文件名.
    ''' </summary>
    Dim WinRarFile As String
    Dim 答案WinRarFile As String
    ''' <summary>
    ''' Full path of the document shown in the browser. ADD试题 points it at a fresh template copy and
    ''' SaveWordFromSqlserver at the path WrarDecompression returns; instertDatabase compresses it
    ''' on save.
    ''' </summary>
    Dim WordFile As String
    Dim 分析文件名WordFile As String
    Dim 分析文件WinRarFile As String
    ''' <summary>
    ''' "新建" makes instertDatabase build an INSERT and "修改" an UPDATE. Load resets it to Nothing,
    ''' then Get用户试题库 or ADD试题 sets it.
    ''' </summary>
    Dim 试题CreateUpdate As String
    Dim 用户试题参考答案表 As String
    Dim 用户试题参考答案表SqlCommstr As String
    ''' <summary>
    ''' Each Get用户试题参考答案 call replaces this DataSet as a whole, so a reload drops answer edits that
    ''' have not gone through SaveDateSet.
    ''' </summary>
    Dim 用户试题参考答案ExaDataset As New System.Data.DataSet
    '用于绑定控件放在这里主要是因为数据库中数据的变动会导致数据集和绑定源的pisiton和current等等变化 所以绑定源要放在不同工作区和不同部分
    Dim 用户试题参考答案BindingSource As New BindingSource
    Dim FileSize As Int32
    Dim FileData() As Byte
    ''' <summary>
    ''' Analysis bytes of the selected answer. BeforeSelectChange takes them from the 分析 cell, they
    ''' are handed to the 答案分析 dialog, and the dialog's result is written back to the recorded row.
    ''' </summary>
    Dim 分析文件Filedata() As Byte
    ''' <summary>
    ''' Set from the 知识点关联 dialog. When True, saving also runs 知识点互相关联 to append this question's id
    ''' to each linked row.
    ''' </summary>
    Dim 知识点是否互相关联 As Boolean
    ''' <summary>
    ''' Position in the answer DataTable's Rows collection, not in the grid. Example: after Add答案
    ''' leaves 3 rows in the table, counting rows marked Deleted, it is 2.
    ''' </summary>
    Dim 用户试题参考答案index As Integer
    ''' <summary>
    ''' The question id followed by GetTimeOneself(6); Add答案 appends "2" to it to form the new row's
    ''' OneselfID.
    ''' </summary>
    Dim 答案OneselfID As String
    ''' <summary>
    ''' Shared by question and answer. Get用户试题库 loads the question's 文件名类型 for WrarDecompression,
    ''' while BeforeSelectChange overwrites it with the selected answer's analysis type, which the
    ''' 答案分析 dialog receives.
    ''' </summary>
    Dim FileType As String
    ''' <summary>
    ''' Runs KillOffice before releasing the browser, then waits for the blank page, so the browser
    ''' no longer holds a temp file when the form goes away.
    ''' </summary>
    Private Sub 添加试题_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '关闭所有可能运行的word进程
        ExamSystem.Function.ExamSystemFileOperation.KillOffice()
        '使webBroser中的文件进程关闭，不然后面无法删除文件的操作
        AxWebBrowser试题.Navigate("about:blank")
        ' DoEvents lets the navigation progress on this UI thread; the loop returns only once
        ' ReadyState reaches READYSTATE_COMPLETE.
        While AxWebBrowser试题.ReadyState <> SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            Application.DoEvents()
        End While
    End Sub
    ''' <summary>
    ''' Order matters here. The three lookup combos are filled and given default values first, so
    ''' that Get用户试题库 can overwrite their Text with the stored question's values. The temp folders
    ''' are emptied before Get用户试题库 writes files into them.
    ''' </summary>
    Private Sub 添加试题_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts from a blank page so that the first NavigateComplete2 sets oDocument and the
        ' browser is idle before any file is loaded.
        AxWebBrowser试题.Navigate("about:blank")
        While AxWebBrowser试题.ReadyState <> SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            Application.DoEvents()
        End While
        '试题OneselfID:用于标志新建和修改新建是OneSelfID是 新生成的，而修改时是试题的oneselfID
        '试题CreateUpdate用于标示点击保存时候是更新相应的试题信息还是插入新的试题
        GetDataSet题型()
        GetDataSet适用级别()
        GetDataSet难度()
        试题CreateUpdate = Nothing
        ' Only BeforeSelectChange turns this back on, when the picked answer has an analysis file
        ' name longer than one character.
        UltraButton答案分析.Enabled = False
        '添加的时候需要获取试卷分类最新信息
        GetDataSet用户试卷()
        ' Removes files left from an earlier session. SaveWordFromSqlserver also clears these
        ' folders before it creates its file with FileMode.CreateNew, which fails on a name that
        ' already exists.
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.RarTemp, False)
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.OfficeFileTemp, False)
        '如果是直接生成试题的
        If 年级OneselfID = Nothing Then
        Else
            '用户试题库赋值，
            Get用户试题库(年级OneselfID, 试题分类OneselfID) '修改数据的时候走这个逻辑
            ' WordFile is set inside Get用户试题库, by SaveWordFromSqlserver for a stored question and
            ' by ADD试题 for a new one.
            AxWebBrowser试题.Navigate(WordFile)
            '获取用户试题参考答案
            UltraComboEditor参考答案.DataBindings.Add("text", 用户试题参考答案BindingSource, "参考答案")
            ' The editors share 用户试题参考答案BindingSource with the grid, so moving the current answer
            ' updates them. These bindings survive later reloads because Get用户试题参考答案 swaps the
            ' BindingSource's data, not the object itself.
            UltraTextEditor答案关键字.DataBindings.Add("text", 用户试题参考答案BindingSource, "答案关键字")
            UltraTextEditor编号.DataBindings.Add("text", 用户试题参考答案BindingSource, "编号")
            UltraComboEditor正确得分比.DataBindings.Add("text", 用户试题参考答案BindingSource, "正确得分比")
            UltraTextEditor答案分数.DataBindings.Add("text", 用户试题参考答案BindingSource, "分数")
        End If
    End Sub
#Region "获取数据集"
    ''' <summary>
    ''' Maps the grade to a question table, then fetches the row whose OneselfID is 试题OneselfID and
    ''' whose 试题资料 is '试题' or '试卷'. A found row fills the editors and FileData, and its file is
    ''' rebuilt for the browser.
    ''' </summary>
    Private Sub Get用户试题库(ByVal mc年级OneselfID As String, ByVal 试题分类OneselfID As String)
        Dim ExaDatasetData As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        Dim ExaDataSet As New System.Data.DataSet
        '用于从用户试题库中获取用户选择的试题的信息，不需显示的信息比如试题分析用户获取信息时不显示所以不要
        Dim SqlCommstr As String
        Dim SqlDaTaStr As String
        用户试题库 = Nothing
        ' Example: grade "CX10102" selects 用户试题库ZK, the same table as CX10101 and CX10103;
        ' "GZ20011" selects 用户试题库g1.
        Select Case mc年级OneselfID
            Case "CX10011"
                用户试题库 = "用户试题库c1"      '确保用户根据其权限所选定的一科目所查询到的试题为同一科目的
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
                用户试题库 = "用户试题库g1"      '高中
            Case "GZ20021"
                用户试题库 = "用户试题库g2"      '高中
            Case "GZ20031"
                用户试题库 = "用户试题库g3"      '高中
            Case "GZ20041", "GZ20042", "GZ20043"
                用户试题库 = "用户试题库gk"      '高考
        End Select
        ' An unlisted grade returns here without loading a question or calling ADD试题, so the mode,
        ' id and WordFile keep their earlier values.
        If 用户试题库 = Nothing Then
            Exit Sub
        End If
        ' SQL parameters cannot name a table, so the name chosen by the Select above is spliced
        ' in, while the id goes through @OneselfID.
        SqlCommstr = "SELECT [OneselfID],[试题分类OneselfID],[添加人OneselfID],[题型],[难度],[适用级别],[添加日期],[添加用户],[添加人姓名],[标题],[试题内容预览],[试题内容],[文件名],[文件名类型],[分数],[所属试卷名],[提取次数],[提取日期],[审核用户],[审核OneselfID],[审核人姓名],[审核日期],[推荐程度],[选取标志],[屏蔽标志],[日期],[试题资料],[知识点OneselfID],[状态],[是否免费],[出售价格] FROM " & 用户试题库 & " where OneselfID=@OneselfID and ([试题资料]='试题' or [试题资料]='试卷')"
        With ExaDatasetData
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = SqlCommstr
            .SqlLocalCommand.Parameters.Add("@OneselfID", SqlDbType.NVarChar, 50)
            ' A Nothing id is sent as an empty string, so a brand-new form normally finds no row
            ' and takes the ADD试题 branch.
            .SqlLocalCommand.Parameters.Item("@OneselfID").Value = If(试题OneselfID, "")
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = 用户试题库
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        '在SqldataAdapter的fill过程中，如果装载的数据有自增量或者自增条件的时候会自动往数据集的structure中添加数据库完全一样的结构，数据库内是什么字段在数据集里面就是什么字段。
        '而且在数据库更新update动作完成后，在数据集中就会正确的更新上数据库生成的自增量的值，而不是默认的0
        ExaDataSet = ExaDatasetData.RetrunDataSet
        ' With no matching question row, the form starts a new question as 新建试题 does: create
        ' mode, a fresh id, a blank document and its empty answer list.
        If ExaDataSet.Tables(用户试题库).Rows.Count < 1 Then

            ADD试题()
        Else
            '获取用户试题参考答案
            Get用户试题参考答案()
            试题CreateUpdate = "修改"
            试题OneselfID = ExaDataSet.Tables(用户试题库).Rows(CInt("0")).Item("OneselfID")
            标题UltraTextEditor.Text = ExaDataSet.Tables(用户试题库).Rows(CInt("0")).Item("标题")
            题型UltraCombo.Text = ExaDataSet.Tables(用户试题库).Rows(CInt("0")).Item("题型")
            难度UltraCombo.Text = ExaDataSet.Tables(用户试题库).Rows(CInt("0")).Item("难度")
            推荐程度UltraComboEditor.Text = ExaDataSet.Tables(用户试题库).Rows(CInt("0")).Item("推荐程度")
            适用级别UltraCombo.Text = ExaDataSet.Tables(用户试题库).Rows(CInt("0")).Item("适用级别")
            UltraComboEditor试题资料.Text = ExaDataSet.Tables(用户试题库).Rows(CInt("0")).Item("试题资料")
            UltraNumericEditor分数.Value = ExaDataSet.Tables(用户试题库).Rows(CInt("0")).Item("分数")
            UltraComboEditor价格.Value = ExaDataSet.Tables(用户试题库).Rows(CInt("0")).Item("出售价格")
            ' These three values go into fields rather than arguments because
            ' SaveWordFromSqlserver reads WinRarFile, FileData and FileType directly.
            WinRarFile = ExaDataSet.Tables(用户试题库).Rows(CInt("0")).Item("文件名")
            FileData = ExaDataSet.Tables(用户试题库).Rows(CInt("0")).Item("试题内容")
            FileType = ExaDataSet.Tables(用户试题库).Rows(CInt("0")).Item("文件名类型")
            '将WordDataSet中试题内容转化为word文件
            SaveWordFromSqlserver(ConnstrUserStr.RarTemp, ConnstrUserStr.OfficeFileTemp)
            Get用户试题参考答案() '要写在更新试题之后，因为该待用函数绑定和非绑定用到用户试题库（因为)，也得写在SaveWordToSqlserver以后，因为用户试题库执行sqlcommand时候自己是会更新的，如果他更新的慢，下面的会优先得到结果，就有可能不能访问，所以要写在它后面
        End If
    End Sub
    '获取用户试卷分类信息
    Private Sub GetDataSet用户试卷()
        Dim ExaDatasetData As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        Dim ExaDataSet As New System.Data.DataSet
        With ExaDatasetData
            .SqlRemoteCommand = Nothing
            ' A Nothing category is sent as an empty string and then matches only papers whose
            ' 分类OneselfID is empty.
            .SqlLocalCommand.CommandText = "SELECT [OneselfID],[分类OneselfID],[试卷名称] FROM  [用户试卷] where 分类OneselfID=@分类OneselfID"
            .SqlLocalCommand.Parameters.Add("@分类OneselfID", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Item("@分类OneselfID").Value = If(试题分类OneselfID, "")
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户试卷"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        '在SqldataAdapter的fill过程中，如果装载的数据有自增量或者自增条件的时候会自动往数据集的structure中添加数据库完全一样的结构，数据库内是什么字段在数据集里面就是什么字段。
        '而且在数据库更新update动作完成后，在数据集中就会正确的更新上数据库生成的自增量的值，而不是默认的0
        ExaDataSet = ExaDatasetData.RetrunDataSet
        ' The combo lists 试卷名称, but its Value is the paper's OneselfID, and instertDatabase stores
        ' that Value in 所属试卷名.
        UltraCombo用户所试题属试卷名.DataSource = ExaDataSet
        UltraCombo用户所试题属试卷名.DisplayMember = "试卷名称"
        UltraCombo用户所试题属试卷名.ValueMember = "oneselfID"
    End Sub
    '获取适用级别
    Private Sub GetDataSet适用级别()
        ' Fills the level combo, then selects a fixed default row id. In edit mode Get用户试题库 later
        ' replaces the shown Text with the stored 适用级别.
        Dim ExaDatasetData As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        Dim ExaDataSet As New System.Data.DataSet
        With ExaDatasetData
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT  [oneselfID],[适用级别],[排序],[日期],[审核],[审核用户OneselfID],[审核用户],[审核姓名],[审核日期],[添加OneselfID],[添加用户],[添加姓名],[添加日期] FROM  [用户试卷适用级别]"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户试卷适用级别"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        '在SqldataAdapter的fill过程中，如果装载的数据有自增量或者自增条件的时候会自动往数据集的structure中添加数据库完全一样的结构，数据库内是什么字段在数据集里面就是什么字段。
        '而且在数据库更新update动作完成后，在数据集中就会正确的更新上数据库生成的自增量的值，而不是默认的0
        ExaDataSet = ExaDatasetData.RetrunDataSet
        适用级别UltraCombo.DataSource = ExaDataSet
        适用级别UltraCombo.DisplayMember = "适用级别"
        适用级别UltraCombo.ValueMember = "oneselfID"
        适用级别UltraCombo.Value = "4501010.07860.32280.0019998001"

    End Sub

    '获取难度
    Private Sub GetDataSet难度()
        ' Same pattern for difficulty: when a question is loaded, the stored 难度 text replaces the
        ' fixed default id set at the end.
        Dim ExaDatasetData As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        Dim ExaDataSet As New System.Data.DataSet
        With ExaDatasetData
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT  [OneselfID],[试题难度],[审核],[审核用户OneselfID],[审核用户],[审核姓名],[审核日期],[添加OneselfID],[添加用户],[添加姓名],[添加日期],[排序] FROM  [用户试题难度]"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户试题难度"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        '在SqldataAdapter的fill过程中，如果装载的数据有自增量或者自增条件的时候会自动往数据集的structure中添加数据库完全一样的结构，数据库内是什么字段在数据集里面就是什么字段。
        '而且在数据库更新update动作完成后，在数据集中就会正确的更新上数据库生成的自增量的值，而不是默认的0
        ExaDataSet = ExaDatasetData.RetrunDataSet
        难度UltraCombo.DataSource = ExaDataSet
        难度UltraCombo.DisplayMember = "试题难度"
        难度UltraCombo.ValueMember = "oneselfID"
        难度UltraCombo.Value = "4501010.07860.32280.00199980074"
    End Sub
    '获取题型
    Private Sub GetDataSet题型()
        ' Same pattern for question type; instertDatabase saves the combo's Text, not its Value,
        ' into 题型.
        Dim ExaDatasetData As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        Dim ExaDataSet As New System.Data.DataSet
        With ExaDatasetData
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT [oneSelfID],[题型],[审核],[审核用户OneselfID],[审核用户],[审核姓名],[审核日期],[添加OneselfID],[添加用户],[添加姓名],[添加日期],[排序] FROM [用户题型]"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户题型"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        '在SqldataAdapter的fill过程中，如果装载的数据有自增量或者自增条件的时候会自动往数据集的structure中添加数据库完全一样的结构，数据库内是什么字段在数据集里面就是什么字段。
        '而且在数据库更新update动作完成后，在数据集中就会正确的更新上数据库生成的自增量的值，而不是默认的0
        ExaDataSet = ExaDatasetData.RetrunDataSet
        题型UltraCombo.DataSource = ExaDataSet
        题型UltraCombo.DisplayMember = "题型"
        题型UltraCombo.ValueMember = "oneselfID"
        题型UltraCombo.Value = "4501010.07860.32280.0019998001"
    End Sub

#End Region
#Region "按钮 新建试题 退出"
    ''' <summary>
    ''' Starts another question in the same form. It releases the shown file, clears the document
    ''' temp folder under TempPath, and then ADD试题 resets the mode, id, title and answers. The
    ''' answer editors keep their bindings.
    ''' </summary>
    Private Sub UltraButton新建试题_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraButton新建试题.Click
        '新建试题时先让浏览器指向空白页，释放对原文件的占用，否则无法删除临时文件
        AxWebBrowser试题.Navigate("about:blank")
        While AxWebBrowser试题.ReadyState <> SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            Application.DoEvents()
        End While
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.TempPath & "\OfficeFileTemp\", False)
        ADD试题()
        UltraButton关联知识点.Enabled = True
        UltraButton试卷管理.Enabled = True
    End Sub
    ''' <summary>
    ''' Switches to create mode with id = category id + GetTimeOneself(10) and opens a fresh
    ''' template copy. It then reloads answers for that id, which normally finds none and so
    ''' disables the save button until an answer is added. Only the title editor is cleared; the
    ''' other question editors keep what they showed.
    ''' </summary>
    Private Sub ADD试题()
        '试题OneselfID:用于标志新建和修改新建是OneSelfID是 新生成的，而修改时是试题的oneselfID
        '试题CreateUpdate用于标示点击保存时候是更新相应的试题信息还是插入新的试题
        '新建试题时赋予分类oneselfID+时间
        试题CreateUpdate = "新建"
        试题OneselfID = 试题分类OneselfID & ExamSystem.Function.ExamSystemStr.GetTimeOneself(10)
        标题UltraTextEditor.Text = Nothing

        '在建立新的网页浏览器指向之前先解除引用老的文件就不会存在无法删除的情况了
        WordFile = ConnstrUserStr.OfficeFileTemp & ExamSystem.Function.ExamSystemStr.ReturnRandomString() & System.IO.Path.GetExtension(ConnstrUserStr.OfficeFileTemplate)
        ' Overwriting is allowed. The random name with the template's extension gives each new
        ' question its own file; for example, a template ending in .doc yields OfficeFileTemp +
        ' random string + ".doc".
        System.IO.File.Copy(ConnstrUserStr.OfficeFileTemplate, WordFile, True)
        ' Loading the copy raises NavigateComplete2, which makes oDocument the document that
        ' instertDatabase will save.
        AxWebBrowser试题.Navigate(WordFile)
        Get用户试题参考答案()
    End Sub
    ''' <summary>
    ''' FormClosing blanks the browser again and also runs KillOffice.
    ''' </summary>
    Private Sub UltraButton退出_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraButton退出.Click
        AxWebBrowser试题.Navigate("about:blank")
        While AxWebBrowser试题.ReadyState <> SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            Application.DoEvents()
        End While

        Me.Close()
    End Sub
#End Region
#Region "答案参考"
    ''' <summary>
    ''' Maps the grade to an answer table, as Get用户试题库 maps it to a question table, then loads the
    ''' answers whose 试题OneselfID matches and rebinds the grid. An unlisted grade keeps the
    ''' previously chosen table name. Save is enabled only when at least one answer row exists.
    ''' </summary>
    Private Sub Get用户试题参考答案()
        Select Case 年级OneselfID
            Case "CX10011"
                用户试题参考答案表 = "用户试题参考答案c1"     '确保用户根据其权限所选定的一科目所查询到的试题为同一科目的
            Case "CX10021"
                用户试题参考答案表 = "用户试题参考答案c2"
            Case "CX10031"
                用户试题参考答案表 = "用户试题参考答案c3"
            Case "CX10041"
                用户试题参考答案表 = "用户试题参考答案c4"
            Case "CX10051"
                用户试题参考答案表 = "用户试题参考答案c5"
            Case "CX10061"
                用户试题参考答案表 = "用户试题参考答案c6"
            Case "CX10071"
                用户试题参考答案表 = "用户试题参考答案c7"
            Case "CX10081"
                用户试题参考答案表 = "用户试题参考答案c8"
            Case "CX10091"
                用户试题参考答案表 = "用户试题参考答案c9"
            Case "CX10101", "CX10102", "CX10103"
                用户试题参考答案表 = "用户试题参考答案ZK"
            Case "GZ20011"
                用户试题参考答案表 = "用户试题参考答案g1"      '高中
            Case "GZ20021"
                用户试题参考答案表 = "用户试题参考答案g2"      '高中
            Case "GZ20031"
                用户试题参考答案表 = "用户试题参考答案g3"      '高中
            Case "GZ20041", "GZ20042", "GZ20043"
                用户试题参考答案表 = "用户试题参考答案gk"
        End Select
        Dim ExaDatasetData As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        用户试题参考答案表SqlCommstr = "SELECT [OneselfID],[试题OneselfID],[编号],[用户答案],[用户分析],[用户分析文件名],[用户分析文件类型],[用户答题日期],[参考答案],[答案关键字],[正确得分比],[分数],[分析],[分析文件名],[分析文件类型],[知识点OneselfID],[得分],[日期],[审核],[审核用户OneselfID],[审核用户],[审核姓名],[审核日期],[添加OneselfID],[添加用户],[添加姓名],[添加日期] FROM  [" & 用户试题参考答案表 & "] where [试题OneselfID]=@试题OneselfID"
        With ExaDatasetData
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = 用户试题参考答案表SqlCommstr
            .SqlLocalCommand.Parameters.Add("@试题OneselfID", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Item("@试题OneselfID").Value = If(试题OneselfID, "")
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = 用户试题参考答案表
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        '在SqldataAdapter的fill过程中，如果装载的数据有自增量或者自增条件的时候会自动往数据集的structure中添加数据库完全一样的结构，数据库内是什么字段在数据集里面就是什么字段。
        '而且在数据库更新update动作完成后，在数据集中就会正确的更新上数据库生成的自增量的值，而不是默认的0
        '由于添加，编辑，删除操作数据集和数据gridview都是同时更新所以，dataset管理一个数据源然后bindingsource管理不同的gridview 和textboxt就可以实现更新变化同步
        Me.用户试题参考答案ExaDataset = ExaDatasetData.RetrunDataSet
        '把数据集 表 导入到绑定源中
        Me.用户试题参考答案BindingSource.DataSource = Me.用户试题参考答案ExaDataset
        Me.用户试题参考答案BindingSource.DataMember = 用户试题参考答案表
        UltraGrid答案列表.DataSource = Me.用户试题参考答案BindingSource
        '初始化没有任何数据则将其状态设置为false
        If Me.用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows.Count > 0 Then
            UltraButton保存试题.Enabled = True
        Else
            UltraButton保存试题.Enabled = False
        End If

    End Sub
#End Region
#Region "试卷管理"
    ''' <summary>
    ''' ShowDialog is modal, so the combo refresh runs only after the paper dialog closes.
    ''' </summary>
    Private Sub UltraButton试卷管理_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraButton试卷管理.Click
        Dim TransferFile As New 试卷管理
        With TransferFile
            .ConnstrUserStr = ConnstrUserStr
            .ShowDialog()
        End With
        GetDataSet用户试卷()    '刷新试卷下拉框，显示新添加的试卷
    End Sub
#End Region
#Region "知识点关联"
    ''' <summary>
    ''' The returned 知识点string is the text that 知识点互相关联 later splits on "&amp;", and 互相关联 decides
    ''' whether that step runs at save.
    ''' </summary>
    Private Sub UltraButton关联知识点_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraButton关联知识点.Click
        Dim TransferFile As New 知识点关联
        TransferFile.ConnstrUserStr = ConnstrUserStr
        TransferFile.ShowDialog()
        UltraTextEditor知识点OneselfID.Text = TransferFile.知识点string
        知识点是否互相关联 = TransferFile.互相关联
    End Sub
#End Region
#Region "添加编号"
    ''' <summary>
    ''' The number reaches the bound row only when the editor's Leave handler ends the edit, or when
    ''' the save copies the editor texts into the row.
    ''' </summary>
    Private Sub UltraButton修改_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraButton修改.Click
        Dim TransferFile As New 添加编号
        TransferFile.ShowDialog()
        '添加编号关闭后取回编好的编号
        UltraTextEditor编号.Text = TransferFile.编号Numbers
    End Sub
#End Region
#Region "按钮 保存试题 添加答案"
    ''' <summary>
    ''' Save runs in this order: copy the editors into the recorded answer row, write the question
    ''' row, optionally back-link knowledge points, push the answer changes, reload the answers,
    ''' then blank the browser. Nothing is written when the answer table has no rows.
    ''' </summary>
    Private Sub UltraButton保存试题_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton保存试题.Click
        ' Every edit below targets the table row at 用户试题参考答案index, which BeforeSelectChange, Add答案
        ' and 删除 record and which starts at 0.
        If 用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows.Count > 0 Then
            ' Answers are stored in upper case; for example, "ab" becomes "AB".
            If UltraComboEditor参考答案.Text.Length > 0 Then
                UltraComboEditor参考答案.Text = UltraComboEditor参考答案.Text.ToUpper
            End If
            用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows(用户试题参考答案index).Item("编号") = UltraTextEditor编号.Text
            用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows(用户试题参考答案index).Item("参考答案") = UltraComboEditor参考答案.Text
            用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows(用户试题参考答案index).Item("答案关键字") = UltraTextEditor答案关键字.Text
            用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows(用户试题参考答案index).Item("正确得分比") = UltraComboEditor正确得分比.Text
            用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows(用户试题参考答案index).Item("分数") = UltraTextEditor答案分数.Text
            ' Writes the question row before the answers are pushed. It saves the live document
            ' through oDocument, so the browser must still show WordFile at this point.
            instertDatabase()
            If 知识点是否互相关联 Then
                知识点互相关联()   '新建试题关联知识点后建立知识点的试题索引
            End If

            ' Hands the answer DataSet to UpdateDataSet with the saved SELECT text; the
            ' AcceptChanges inside SaveDateSet then clears the pending row states.
            SaveDateSet(用户试题参考答案表SqlCommstr, ConnstrUserStr.LocalConnectionString, 用户试题参考答案表, 用户试题参考答案ExaDataset)
            '保存完在答案列表显示保存的结果，注意不可以用update，因为会重写insert部分，导致无法插入试题OneselfID两个相同的主键冲突
            Get用户试题参考答案()
            '保存数据完毕后将试题文件清空
            AxWebBrowser试题.Navigate("about:blank")
            While AxWebBrowser试题.ReadyState <> SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
                Application.DoEvents()
            End While
            ' The reload above may have enabled save; setting it False here keeps save off until
            ' 添加答案 is clicked again.
            UltraButton新建试题.Enabled = True
            UltraButton保存试题.Enabled = False
        Else
            MsgBox("你尚未添加答案！！")
        End If

    End Sub
#Region "保存数据到指定数据库，所有的表通用"
    Private Sub SaveDateSet(ByVal SqlcommStr As String, ByVal sqlconnStr As String, ByVal SqlDaTaStr As String, ByVal SqlDataset As System.Data.DataSet)
        Dim ExaDatasetData As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With ExaDatasetData
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = SqlcommStr
            If SqlcommStr.Contains("@试题OneselfID") Then
                .SqlLocalCommand.Parameters.Add("@试题OneselfID", SqlDbType.NVarChar, 50)
                .SqlLocalCommand.Parameters.Item("@试题OneselfID").Value = If(试题OneselfID, "")
            End If
            .SqlConnStr = sqlconnStr
            .SqlDaTaStr = SqlDaTaStr
            .UpdateDataSet(SqlDataset)
            SqlDataset.AcceptChanges()
        End With
    End Sub

#End Region
    ''' <summary>
    ''' Saves the live document and releases it, then builds a file under RarTemp from WordFile and
    ''' reads its bytes into FileData. It then runs an INSERT or UPDATE, chosen by 试题CreateUpdate,
    ''' with values from the editors and the current user. Finally it shows the outcome message and
    ''' empties RarTemp and OfficeFileTemp.
    ''' </summary>
    Private Sub instertDatabase()
        Dim stream As System.IO.FileStream
        Dim oDialog As Microsoft.Office.Interop.Word.Document
        Dim err As Object = System.Reflection.Missing.Value
        oDialog = New Microsoft.Office.Interop.Word.Document
        oDialog = oDocument
        ' Save writes the user's edits to WordFile on disk before the file is compressed.
        ' oDocument must be the document loaded from WordFile, not the blank page.
        oDialog.Save()
        '将word转化成流格式保存，只能保存内容，不能保存目录，所以一个个word保存
        AxWebBrowser试题.Navigate("about:blank")
        While AxWebBrowser试题.ReadyState <> SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
            Application.DoEvents()
        End While
        Dim ZyWinRar As New ExamSystem.Function.WinRar
        ' The returned name is relative to RarTemp, as the next line joins the two.
        WinRarFile = ZyWinRar.WrarCompression(ConnstrUserStr.RarTemp, ConnstrUserStr.OfficeFileTemp, WordFile)
        '以下面的方式将word文件读到字节并存入数据集中到相应的表字段中
        stream = New IO.FileStream(ConnstrUserStr.RarTemp & WinRarFile, IO.FileMode.Open)
        Dim Breader As New IO.BinaryReader(stream)
        ' Option Strict Off lets the Long length narrow to Int32 implicitly; a length above
        ' Int32.MaxValue raises OverflowException here.
        FileSize = stream.Length
        FileData = Breader.ReadBytes(FileSize)
        ' Closing the BinaryReader also closes the underlying FileStream, so the file can be
        ' deleted at the end of this method.
        Breader.Close()

        Dim 用户试题库SqlCommstr As String = Nothing
        ' Any other value, Nothing included, leaves the command text as Nothing.
        Select Case 试题CreateUpdate
            Case "新建"
                用户试题库SqlCommstr = "INSERT INTO [" & 用户试题库 & "]([OneselfID],[试题分类OneselfID],[添加人OneselfID],[题型],[难度],[适用级别],[添加用户],[添加人姓名],[标题],[试题内容],[文件名],[文件名类型],[所属试卷名],[推荐程度],[知识点OneselfID],[试题资料],[分数],[是否免费],[出售价格],[添加日期]) " & _
                    " VALUES (@OneselfID,@试题分类OneselfID,@添加人OneselfID,@题型,@难度,@适用级别,@添加用户,@添加人姓名,@标题,@试题内容,@文件名,@文件名类型,@所属试卷名,@推荐程度,@知识点OneselfID,@试题资料,@分数,@是否免费,@出售价格,@添加日期)"
            ' The UPDATE does not set 文件名类型 or 添加日期, so an edited question keeps its stored type
            ' and date; both parameters are still added below.
            Case "修改"
                用户试题库SqlCommstr = "UPDATE [" & 用户试题库 & "] set [试题分类OneselfID]=@试题分类OneselfID,[添加人OneselfID]=@添加人OneselfID,[题型]=@题型,[难度]=@难度,[适用级别]=@适用级别,[添加用户]=@添加用户,[添加人姓名]=@添加人姓名,[标题]=@标题,[试题内容]=@试题内容,[文件名]=@文件名,[所属试卷名]=@所属试卷名,[推荐程度]=@推荐程度,[知识点OneselfID]=@知识点OneselfID,[试题资料]=@试题资料,[分数]=@分数,[是否免费]=@是否免费,[出售价格]=@出售价格 " & _
                    " where [OneselfID]=@OneselfID"
        End Select
        '添加用户：时间试题编号和必填部分
        Dim ExaDatasetData As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With ExaDatasetData
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = 用户试题库SqlCommstr
            ' 添加参数
            .SqlLocalCommand.Parameters.Add("@OneselfID", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@试题分类OneselfID", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@添加人OneselfID", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@题型", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@难度", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@适用级别", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@添加用户", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@添加人姓名", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@标题", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@试题内容", SqlDbType.Image)
            .SqlLocalCommand.Parameters.Add("@文件名", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@所属试卷名", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@推荐程度", SqlDbType.Int)
            .SqlLocalCommand.Parameters.Add("@知识点OneselfID", SqlDbType.NVarChar, 2000)
            .SqlLocalCommand.Parameters.Add("@试题资料", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@分数", SqlDbType.Float)
            .SqlLocalCommand.Parameters.Add("@是否免费", SqlDbType.NVarChar, 50)
            .SqlLocalCommand.Parameters.Add("@出售价格", SqlDbType.Int)
            .SqlLocalCommand.Parameters.Add("@添加日期", SqlDbType.DateTime)
            .SqlLocalCommand.Parameters.Add("@文件名类型", SqlDbType.NVarChar, 50)

            ' In create mode this is the id ADD试题 generated; in edit mode it is the id read from
            ' the stored row.
            .SqlLocalCommand.Parameters.Item("@OneselfID").Value = 试题OneselfID
            .SqlLocalCommand.Parameters.Item("@试题分类OneselfID").Value = 试题分类OneselfID
            ' The adding user comes from the first row of the current user's table.
            .SqlLocalCommand.Parameters.Item("@添加人OneselfID").Value = ConnstrUserStr.用户表.Rows(0).Item("OneselfID")
            .SqlLocalCommand.Parameters.Item("@题型").Value = 题型UltraCombo.Text
            .SqlLocalCommand.Parameters.Item("@难度").Value = 难度UltraCombo.Text
            .SqlLocalCommand.Parameters.Item("@适用级别").Value = 适用级别UltraCombo.Text
            .SqlLocalCommand.Parameters.Item("@添加用户").Value = ConnstrUserStr.用户表.Rows(0).Item("用户名")
            .SqlLocalCommand.Parameters.Item("@添加人姓名").Value = ConnstrUserStr.用户表.Rows(0).Item("姓名")
            .SqlLocalCommand.Parameters.Item("@标题").Value = 标题UltraTextEditor.Text
            .SqlLocalCommand.Parameters.Item("@试题内容").Value = FileData
            .SqlLocalCommand.Parameters.Item("@文件名").Value = WinRarFile
            ' An empty paper choice is stored as a single space.
            If UltraCombo用户所试题属试卷名.Value = Nothing Then
                .SqlLocalCommand.Parameters.Item("@所属试卷名").Value = " "
            Else
                ' The stored value is the paper's OneselfID, the combo's ValueMember, not the
                ' displayed name.
                .SqlLocalCommand.Parameters.Item("@所属试卷名").Value = (UltraCombo用户所试题属试卷名.Value).ToString
            End If
            .SqlLocalCommand.Parameters.Item("@推荐程度").Value = 推荐程度UltraComboEditor.Text
            .SqlLocalCommand.Parameters.Item("@知识点OneselfID").Value = UltraTextEditor知识点OneselfID.Text
            .SqlLocalCommand.Parameters.Item("@试题资料").Value = UltraComboEditor试题资料.Text
            .SqlLocalCommand.Parameters.Item("@分数").Value = UltraNumericEditor分数.Value
            .SqlLocalCommand.Parameters.Item("@是否免费").Value = UltraCheckEditor是否免费.Checked
            .SqlLocalCommand.Parameters.Item("@出售价格").Value = UltraComboEditor价格.Value
            .SqlLocalCommand.Parameters.Item("@添加日期").Value = ConnstrUserStr.当前日期
            ' The type is the selected option's string form with 文档 appended.
            .SqlLocalCommand.Parameters.Item("@文件名类型").Value = (UltraOptionSet试题.ValueList.SelectedItem).ToString & "文档"

            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = 用户试题库
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
            ' Executes the command; the message below shows its outcome text from OnSuccess.
            .InUpSelectDelData()
        End With
        MsgBox(ExaDatasetData.OnSuccess)
        ' The temp folders are emptied only after the file's bytes are in FileData.
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.RarTemp, False)
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.OfficeFileTemp, False)
    End Sub
#Region "与知识点关联，进行建立与知识点的关联  新建试题关联知识点后知识点的试题索引"
    ''' <summary>
    ''' For each linked id, the first 7 characters pick the question table that holds it, and '%'
    ''' plus this question's id is appended to that row's 知识点OneselfID. Example: an id starting with
    ''' "GZ20021" updates 用户试题库g2. The loop ends at the first entry whose first 7 characters are
    ''' empty.
    ''' </summary>
    Private Sub 知识点互相关联()
        Dim 与知识点关联试题OneselfIDstr() As String = ExamSystem.Function.ExamSystemStr.ReturnArray(UltraTextEditor知识点OneselfID.Text, "&")
        Dim Cont As Integer = 0
        ' A local copy: a knowledge point of another grade must not change the table that the
        ' question's next save writes to.
        Dim 用户试题库 As String = Me.用户试题库

        Do While True
            If Mid(与知识点关联试题OneselfIDstr(Cont), 1, 7).Length < 1 Then
                Exit Sub
            End If
            ' An unlisted prefix keeps the table chosen for the previous entry, or the question's
            ' own table for the first entry.
            Select Case Mid(与知识点关联试题OneselfIDstr(Cont), 1, 7)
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
                    用户试题库 = "用户试题库g1"      '高中
                Case "GZ20021"
                    用户试题库 = "用户试题库g2"      '高中
                Case "GZ20031"
                    用户试题库 = "用户试题库g3"      '高中
                Case "GZ20041", "GZ20042", "GZ20043"
                    用户试题库 = "用户试题库gk"      '高考
            End Select
            Dim ExaDatasetData As New ExamSystem.Dataset.ExamSystemInDeDataDataset
            With ExaDatasetData
                .SqlRemoteCommand = Nothing
                ' The table name is spliced in as in the other queries. Under SQL Server's default
                ' settings a NULL 知识点OneselfID stays NULL, because + with NULL yields NULL.
                .SqlLocalCommand.CommandText = "UPDATE  [" & 用户试题库 & "] SET [知识点OneselfID] = [知识点OneselfID]+'%'+@试题OneselfID  WHERE [OneselfID]=@OneselfID"
                .SqlLocalCommand.Parameters.Add("@试题OneselfID", SqlDbType.NVarChar, 50)
                .SqlLocalCommand.Parameters.Item("@试题OneselfID").Value = If(试题OneselfID, "")
                .SqlLocalCommand.Parameters.Add("@OneselfID", SqlDbType.NVarChar, 50)
                .SqlLocalCommand.Parameters.Item("@OneselfID").Value = If(与知识点关联试题OneselfIDstr(Cont), "")
                .SqlConnStr = ConnstrUserStr.LocalConnectionString
                .SqlDaTaStr = 用户试题参考答案表
                .InUpSelectDelData()
                .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
            End With
            Cont += 1
        Loop
    End Sub
#End Region
#End Region
#Region "添加答案"
    ''' <summary>
    ''' After adding, save is enabled when the answer table has at least one row.
    ''' </summary>
    Private Sub UltraButton添加答案_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraButton添加答案.Click
        Add答案()
        If 用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows.Count > 0 Then
            UltraButton保存试题.Enabled = True
        Else
            UltraButton保存试题.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Builds a new answer with an empty analysis file. It copies the template into
    ''' OfficeFileDATemp, turns it into a file under RarDaTemp, reads its bytes, and adds a row
    ''' whose 27 values follow the column order of the answer SELECT. The new row starts with 编号
    ''' "a", 正确得分比 1, 分数 1, 得分 0 and 审核 "通过", and records the current user as both reviewer and
    ''' adder.
    ''' </summary>
    Private Sub Add答案()
        答案OneselfID = 试题OneselfID & ExamSystem.Function.ExamSystemStr.GetTimeOneself(6)
        ''用户答案暂时没找到word转到Datatable中得方法，用户答案先不填
        Dim buffer() As Byte
        分析文件名WordFile = ConnstrUserStr.OfficeFileDATemp & ExamSystem.Function.ExamSystemStr.ReturnRandomString() & System.IO.Path.GetExtension(ConnstrUserStr.OfficeFileTemplate)
        '可以保证文件只能在一个地方读取
        System.IO.File.Copy(ConnstrUserStr.OfficeFileTemplate, 分析文件名WordFile, True)
        ''以下是将分析word文件转化为流读取赋予分析文件datatable中，
        Dim ZyWinRar As New ExamSystem.Function.WinRar
        答案WinRarFile = ZyWinRar.WrarCompression(ConnstrUserStr.RarDaTemp, ConnstrUserStr.OfficeFileDATemp, 分析文件名WordFile)
        ' Opened read-only; the name returned by WrarCompression is relative to RarDaTemp.
        Dim MyFileStream As New System.IO.FileStream(ConnstrUserStr.RarDaTemp & 答案WinRarFile, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        '将文件读取为二进制流
        ReDim buffer(MyFileStream.Length - 1)
        ' ReDim to Length - 1 gives exactly Length bytes, and an empty file gives a zero-length
        ' array.
        MyFileStream.Read(buffer, 0, Convert.ToInt32(MyFileStream.Length))
        MyFileStream.Close()
        Dim 分析答案() As Byte = Nothing
        ' Formatting and parsing drops fractions of a second; for example, 10:15:30.750 becomes
        ' 10:15:30. The result fills 用户答题日期, 审核日期 and 添加日期, while 日期 gets the formatted text.
        Dim 添加时间 As Date = CDate(Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"))
        用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows.Add(答案OneselfID + "2", 试题OneselfID, "a", "", 分析答案, "", "", 添加时间, "", "", 1, 1, buffer, 答案WinRarFile, "DOC", "", 0, Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"), "通过", ConnstrUserStr.OneselfID, ConnstrUserStr.用户名, ConnstrUserStr.姓名, 添加时间, ConnstrUserStr.OneselfID, ConnstrUserStr.用户名, ConnstrUserStr.姓名, 添加时间)
        用户试题参考答案BindingSource.EndEdit()
        用户试题参考答案BindingSource.MoveLast()
        用户试题参考答案index = 用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows.Count - 1
    End Sub
#End Region

    ''' <summary>
    ''' Rebuilds the shown document from FileData. It empties both temp folders, writes the bytes to
    ''' RarTemp + WinRarFile, lets WrarDecompression restore the document under OfficeFileTemp using
    ''' FileType, and loads the path it returns.
    ''' </summary>
    Private Sub SaveWordFromSqlserver(ByVal RarTemp As String, ByVal OfficeFileTemp As String)
        '以同一个名字覆盖生成同一个文件对性能的影响不大，不需要循环生成不同的文件夹再删除
        '以流的形式存入到OfficeFileTemp路径中生成Winrar压缩包
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(RarTemp, False)
        ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(OfficeFileTemp, False)
        ' CreateNew throws on an existing file name; the folders were cleared just before.
        Dim stream As New System.IO.FileStream(ConnstrUserStr.RarTemp & WinRarFile, System.IO.FileMode.CreateNew)
        Dim bywriter As New System.IO.BinaryWriter(stream)
        bywriter.Write(FileData)
        bywriter.Close()
        Dim ZyWinRar As New ExamSystem.Function.WinRar
        ' WordFile becomes the path returned here, and instertDatabase later saves and compresses
        ' that file.
        WordFile = ZyWinRar.WrarDecompression(ConnstrUserStr.RarTemp, ConnstrUserStr.OfficeFileTemp, WinRarFile, FileType)
        AxWebBrowser试题.Navigate(WordFile)
    End Sub
    ''' <summary>
    ''' Copies the current question id and WinRarFile into the 试题OneselfID and 分析文件名 columns of the
    ''' recorded answer row.
    ''' </summary>
    Private Sub SaveWordToDataSet()
        '更新分析文件名，试题OneselfID和data
        用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows(用户试题参考答案index).Item("试题OneselfID") = 试题OneselfID
        用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows(用户试题参考答案index).Item("分析文件名") = WinRarFile

    End Sub

#Region "Initialize_Layout"
    'Ultracombo初始化布局
    '题型
    Private Sub 题型UltraCombo_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles 题型UltraCombo.InitializeLayout
        题型UltraCombo.DisplayLayout.Bands(0).Columns.Item("OneselfID").Hidden = True
        题型UltraCombo.DisplayLayout.Bands(0).Columns.Item("排序").Hidden = True
        题型UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核").Hidden = True
        题型UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核用户OneselfID").Hidden = True
        题型UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核用户").Hidden = True
        题型UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核姓名").Hidden = True
        题型UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核日期").Hidden = True
        题型UltraCombo.DisplayLayout.Bands(0).Columns.Item("添加OneselfID").Hidden = True
        题型UltraCombo.DisplayLayout.Bands(0).Columns.Item("添加用户").Hidden = True
        题型UltraCombo.DisplayLayout.Bands(0).Columns.Item("添加姓名").Hidden = True
        题型UltraCombo.DisplayLayout.Bands(0).Columns.Item("添加日期").Hidden = True
    End Sub
    '难度
    Private Sub 难度UltraCombo_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles 难度UltraCombo.InitializeLayout
        难度UltraCombo.DisplayLayout.Bands(0).Columns.Item("OneselfID").Hidden = True
        难度UltraCombo.DisplayLayout.Bands(0).Columns.Item("排序").Hidden = True
        难度UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核").Hidden = True
        难度UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核用户OneselfID").Hidden = True
        难度UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核用户").Hidden = True
        难度UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核姓名").Hidden = True
        难度UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核日期").Hidden = True
        难度UltraCombo.DisplayLayout.Bands(0).Columns.Item("添加OneselfID").Hidden = True
        难度UltraCombo.DisplayLayout.Bands(0).Columns.Item("添加用户").Hidden = True
        难度UltraCombo.DisplayLayout.Bands(0).Columns.Item("添加姓名").Hidden = True
        难度UltraCombo.DisplayLayout.Bands(0).Columns.Item("添加日期").Hidden = True
    End Sub
    '适用级别
    Private Sub 适用级别UltraCombo_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles 适用级别UltraCombo.InitializeLayout
        适用级别UltraCombo.DisplayLayout.Bands(0).Columns.Item("OneselfID").Hidden = True
        适用级别UltraCombo.DisplayLayout.Bands(0).Columns.Item("排序").Hidden = True
        适用级别UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核").Hidden = True
        适用级别UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核用户OneselfID").Hidden = True
        适用级别UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核用户").Hidden = True
        适用级别UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核姓名").Hidden = True
        适用级别UltraCombo.DisplayLayout.Bands(0).Columns.Item("审核日期").Hidden = True
        适用级别UltraCombo.DisplayLayout.Bands(0).Columns.Item("日期").Hidden = True
        适用级别UltraCombo.DisplayLayout.Bands(0).Columns.Item("添加OneselfID").Hidden = True
        适用级别UltraCombo.DisplayLayout.Bands(0).Columns.Item("添加用户").Hidden = True
        适用级别UltraCombo.DisplayLayout.Bands(0).Columns.Item("添加姓名").Hidden = True
        适用级别UltraCombo.DisplayLayout.Bands(0).Columns.Item("添加日期").Hidden = True

    End Sub
    '用户所试题属试卷名
    Private Sub UltraCombo用户所试题属试卷名_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraCombo用户所试题属试卷名.InitializeLayout
        ' Hides the two id columns so the drop-down shows only 试卷名称.
        UltraCombo用户所试题属试卷名.DisplayLayout.Bands(0).Columns.Item("OneselfID").Hidden = True
        UltraCombo用户所试题属试卷名.DisplayLayout.Bands(0).Columns.Item("分类OneselfID").Hidden = True
    End Sub
#End Region
    ''' <summary>
    ''' Each completed navigation, about:blank included, replaces oDocument with the page's Document
    ''' property, read through late-bound reflection on e.pDisp.
    ''' </summary>
    Private Sub AxWebBrowser试题内容_NavigateComplete2(ByVal sender As Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_NavigateComplete2Event) Handles AxWebBrowser试题.NavigateComplete2
        Dim doc As Object = e.pDisp
        oDocument = doc.GetType.InvokeMember("Document", System.Reflection.BindingFlags.GetProperty, Nothing, doc, Nothing)
        e.pDisp = AxWebBrowser试题.Application
    End Sub

    Private Sub AxWebBrowser试题内容_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AxWebBrowser试题.Enter

    End Sub

    ''' <summary>
    ''' Runs only when answers exist. It hands the recorded answer's analysis bytes, file name and
    ''' FileType to the modal 答案分析 dialog. It then stores the bytes the dialog returns in that row's
    ''' 分析 column and empties the analysis temp folders.
    ''' </summary>
    Private Sub UltraButton答案分析_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton答案分析.Click
        If 用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows.Count > 0 Then
            分析文件名WordFile = ConnstrUserStr.OfficeFileDATemp & ExamSystem.Function.ExamSystemStr.ReturnRandomString() & System.IO.Path.GetExtension(ConnstrUserStr.OfficeFileTemplate)
            System.IO.File.Copy(ConnstrUserStr.OfficeFileTemplate, 分析文件名WordFile, True)
            ''编辑
            Dim TransferFile As New 答案分析
            TransferFile.分析文件data = 分析文件Filedata
            TransferFile.分析文件WinRarFile = 分析文件WinRarFile
            TransferFile.ConnstrUserStr = ConnstrUserStr
            TransferFile.FileType = FileType
            TransferFile.ShowDialog()
            '添加分析文件内容
            分析文件Filedata = TransferFile.分析文件data
            用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows(用户试题参考答案index).Item("分析") = 分析文件Filedata
            ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.RarDaTemp, False)
            ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.OfficeFileDATemp, False)
        End If
    End Sub
    ''' <summary>
    ''' Records the table row of the picked answer and copies its fields into the editors. Save, delete
    ''' and analysis all use the recorded index; deleted rows stay in the table until the save, so it
    ''' can differ from the row's place in the grid.
    ''' </summary>
    Private Sub UltraGrid答案列表_BeforeSelectChange(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid答案列表.BeforeSelectChange
        If UltraGrid答案列表.ActiveRow Is Nothing = False Then
            ' ActiveRow.Index is the grid position. The BindingSource item at that position gives
            ' the DataRow, and IndexOf turns it into the table position. Example: if table row 0
            ' is marked Deleted, grid row 0 maps to table row 1.
            Dim CurrentRowItem As Integer = UltraGrid答案列表.ActiveRow.Index
            用户试题参考答案index = 用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows.IndexOf(CType(用户试题参考答案BindingSource(CurrentRowItem), DataRowView).Row)
            试题OneselfID = UltraGrid答案列表.Rows(CurrentRowItem).Cells("试题OneselfID").Value
            UltraComboEditor参考答案.Text = UltraGrid答案列表.Rows(CurrentRowItem).Cells("参考答案").Value
            UltraTextEditor答案关键字.Text = UltraGrid答案列表.Rows(CurrentRowItem).Cells("答案关键字").Value
            UltraTextEditor编号.Text = UltraGrid答案列表.Rows(CurrentRowItem).Cells("编号").Value
            UltraComboEditor正确得分比.Text = UltraGrid答案列表.Rows(CurrentRowItem).Cells("正确得分比").Value
            UltraTextEditor答案分数.Text = UltraGrid答案列表.Rows(CurrentRowItem).Cells("分数").Value
            ' Only a name longer than one character loads the analysis fields and enables the
            ' analysis button; otherwise both keep their earlier values.
            If UltraGrid答案列表.Rows(CurrentRowItem).Cells("分析文件名").Value.ToString.Length > 1 Then
                分析文件WinRarFile = UltraGrid答案列表.Rows(CurrentRowItem).Cells("分析文件名").Value
                分析文件Filedata = UltraGrid答案列表.Rows(CurrentRowItem).Cells("分析").Value
                UltraButton答案分析.Enabled = True
            End If
            ' Any failure while reading or comparing the type cell is swallowed, leaving FileType
            ' and the option set unchanged.
            Try
                Dim FileTypeStr As Object = UltraGrid答案列表.Rows(CurrentRowItem).Cells("分析文件类型").Value
                ' Add答案 stores "DOC", which matches neither test, so it falls into the Else branch
                ' and also yields "DOC文档".
                If FileTypeStr = "DOC文档" Then
                    UltraOptionSet答案.ValueList.SelectedIndex = 0
                    FileType = "DOC文档"
                ElseIf FileTypeStr = "PPT文档" Then
                    UltraOptionSet答案.ValueList.SelectedIndex = 1
                    '分析文件的类型不只是DOC文件，一定要进行判断
                    FileType = "PPT文档"
                Else
                    UltraOptionSet答案.ValueList.SelectedIndex = 0
                    FileType = "DOC文档"
                End If
            Catch ex As Exception
                '解决填写答案分析的时候如果不点击保存分析而直接关闭，则添加的分析文件就没有文件类型的问题
            End Try
        Else
            UltraButton答案分析.Enabled = False
        End If
    End Sub
    Private Sub UltraGrid答案列表_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid答案列表.InitializeLayout
        ' Only 编号, 参考答案 and 分数 stay visible. Hidden columns remain readable through Cells, which
        ' BeforeSelectChange relies on.
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("OneselfID").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("试题OneselfID").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("编号").Width = 50
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("用户答案").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("用户分析").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("用户分析文件名").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("用户分析文件类型").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("知识点OneselfID").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("得分").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("用户答题日期").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("参考答案").Width = 50
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("答案关键字").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("正确得分比").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("分析").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("分析文件名").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("分析文件类型").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("日期").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("审核").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("审核用户OneselfID").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("审核用户").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("审核姓名").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("审核日期").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("添加OneselfID").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("添加用户").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("添加姓名").Hidden = True
        UltraGrid答案列表.DisplayLayout.Bands(0).Columns.Item("添加日期").Hidden = True
    End Sub
    ''' <summary>
    ''' Delete only marks the row as Deleted. The database row is removed when SaveDateSet runs
    ''' during the next question save. The answer that is current after it becomes the recorded row.
    ''' </summary>
    Private Sub UltraButton删除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton删除.Click
        用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows(用户试题参考答案index).Delete()
        用户试题参考答案index = 用户试题参考答案ExaDataset.Tables(用户试题参考答案表).Rows.IndexOf(CType(用户试题参考答案BindingSource.Current, DataRowView)?.Row)
        用户试题参考答案BindingSource.EndEdit()
    End Sub
    '解决绑定后的dataset中的修改未更新到textbox中的问题
    Private Sub UltraComboEditor参考答案_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraComboEditor参考答案.Leave
        用户试题参考答案BindingSource.EndEdit()
    End Sub
    ''' <summary>
    ''' Ending the edit when the editor loses focus commits its text to the current bound row, so
    ''' the grid shows it before saving.
    ''' </summary>
    Private Sub UltraTextEditor答案关键字_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraTextEditor答案关键字.Leave
        用户试题参考答案BindingSource.EndEdit()
    End Sub
    Private Sub UltraTextEditor编号_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraTextEditor编号.Leave
        用户试题参考答案BindingSource.EndEdit()
    End Sub
    Private Sub UltraComboEditor正确得分比_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraComboEditor正确得分比.Leave
        用户试题参考答案BindingSource.EndEdit()
    End Sub
    ''' <summary>
    ''' The score editor commits when the mouse enters any of its UI elements, instead of on Leave.
    ''' </summary>
    Private Sub UltraTextEditor答案分数_MouseEnterElement(ByVal sender As System.Object, ByVal e As Infragistics.Win.UIElementEventArgs) Handles UltraTextEditor答案分数.MouseEnterElement
        用户试题参考答案BindingSource.EndEdit()
    End Sub
End Class
