Imports ExamSystem.Dataset
Imports ExamSystem.[Function]
Imports ExamSystem.Variables

''' <summary>
''' Review form for one user's test evaluations. 用户试卷FatherID, if any, must be set before the form
''' loads, because Load uses it to filter the list.
''' </summary>
Public Class 用户评测
    ''' <summary>
    ''' Supplies the local connection string and the temp folder paths that Get知识点 writes into and
    ''' navigates to.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystemConnUser
    Public 用户试卷FatherID As String
    ''' <summary>
    ''' Reused by every call of the one-argument Get知识点, which resets its command text and
    ''' parameters each time; the overload builds its own instance instead.
    ''' </summary>
    Private crakdata As New ExamSystemInDeDataDataset
    Private TxtFileOperation As ExamSystemFileOperation
    Private 知识点FatherID As String
    ''' <summary>
    ''' Stays Nothing until a row is picked; indexing it before then throws, and the buttons catch
    ''' that as 无记录!!.
    ''' </summary>
    Private FatherID() As String
    ''' <summary>
    ''' Index into FatherID. Both buttons use it as an array index and step it by one, starting at
    ''' 0 for each picked row.
    ''' </summary>
    Private I As String
    ''' <summary>
    ''' Holds the 用户测试评测 table that Get用户试卷 fills and the grid displays.
    ''' </summary>
    Dim ExamSystemDataSet As New ExamSystem.DataUpdate.ExamSystemDataSet
    ''' <summary>
    ''' Set by the overload to the table name chosen from the grade id, or left Nothing when no case
    ''' matches.
    ''' </summary>
    Private 用户试题库 As String
    Private 用户试题参考答案表 As String
    Private Sub 用户评测_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        I = 0
        Get用户试卷(用户试卷FatherID)
        ' Both buttons start disabled because FatherID has no entries until a grid row is picked.
        Me.UltraButton上一条.Enabled = False
        Me.UltraButton下一条.Enabled = False
    End Sub
    Private Sub Get用户试卷(ByVal 用户试卷OneselfID As String)
        Dim DaTaAdapter用户测试评测 As New ExamSystem.DataUpdate.ExamSystemDataSetTableAdapters.用户测试评测TableAdapter
        Dim BindSouce用户测试评测 As New BindingSource
        ' Opened from 首页 (我的测评) with no paper, it lists all of the user's evaluations.
        If 用户试卷OneselfID = Nothing Then
            DaTaAdapter用户测试评测.Fill(Me.ExamSystemDataSet.用户测试评测)
        Else
            DaTaAdapter用户测试评测.FillBy用户试卷OneselfID(Me.ExamSystemDataSet.用户测试评测, 用户试卷OneselfID)
        End If
        ' The grid is bound through the BindingSource to the dataset's 用户测试评测 table, not to the
        ' adapter.
        BindSouce用户测试评测.DataSource = Me.ExamSystemDataSet
        BindSouce用户测试评测.DataMember = "用户测试评测"
        Me.UltraGrid我的评测.DataSource = BindSouce用户测试评测
    End Sub

    ''' <summary>
    ''' Fills both text fields from the active row. Splits its 知识点OneselfID on ";" into the list the
    ''' buttons step through.
    ''' </summary>
    Private Sub UltraGrid我的评测_BeforeSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid我的评测.BeforeSelectChange
        Dim ystr As New ExamSystemStr
        If Not Me.UltraGrid我的评测.ActiveRow Is Nothing Then
            Dim rowIndex As Integer
            rowIndex = Me.UltraGrid我的评测.ActiveRow.Index
            Me.UltraTextEditor试卷名称.Text = Me.UltraGrid我的评测.Rows(rowIndex).Cells("试卷名称").Value
            Me.UltraTextEditor评测内容.Text = Me.UltraGrid我的评测.Rows(rowIndex).Cells("评测内容").Value
            Me.FatherID = ExamSystemStr.ReturnArray(Me.UltraGrid我的评测.Rows(rowIndex).Cells("知识点OneselfID").Value, ";")
            I = 0
            Me.UltraButton上一条.Enabled = True
            Me.UltraButton下一条.Enabled = True
        End If
    End Sub

    Private Sub UltraGrid我的评测_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid我的评测.InitializeLayout
        ' Hides the id columns and the paper name, since the name is shown in the 试卷名称 text box;
        ' every column is looked up by name, so each must exist in the bound table.
        Me.UltraGrid我的评测.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        Me.UltraGrid我的评测.DisplayLayout.Bands(0).Columns("用户试卷OneselfID").Hidden = True
        Me.UltraGrid我的评测.DisplayLayout.Bands(0).Columns("试卷名称").Hidden = True
        Me.UltraGrid我的评测.DisplayLayout.Bands(0).Columns("试卷名称").Width = 150
        Me.UltraGrid我的评测.DisplayLayout.Bands(0).Columns("知识点OneselfID").Hidden = True
    End Sub

    Private Sub UltraButton退出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton退出.Click
        Me.Close()
    End Sub

    Private Sub UltraButton上一条_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton上一条.Click
        Try
            ' I is the entry 下一条 shows next, so the one shown is I - 1. At the first entry the
            ' index stays put and the first-record message is shown.
            If I <= 1 Then

                MsgBox("第一条记录!!")
            Else
                I = I - 1
                Get知识点(Me.FatherID(I - 1))
            End If
        Catch ex As Exception
            MsgBox("无记录!!")
        End Try
    End Sub

    Private Sub UltraButton下一条_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton下一条.Click
        Try
            If Me.FatherID(I) = Nothing Then
                MsgBox("最后一条记录!!")
            Else
                Get知识点(Me.FatherID(I))
                I = I + 1
            End If
        Catch ex As Exception
            MsgBox("无记录!!")
        End Try
    End Sub
    Private Sub Get知识点(ByVal FatherID As String)
        Dim crakDrugData As New System.Data.DataSet
        Dim SqlLocalcommandtext As String
        SqlLocalcommandtext = "SELECT  [FatherID],[OneselfID],[添加人FatherID],[题型],[难度],[适用级别],[添加日期],[添加用户],[添加人姓名],[标题],[试题内容预览],[试题内容],[所属试卷名],[提取次数],[提取日期],[推荐程度],[选取标志],[屏蔽标志],[日期],[试题资料],[知识点Father],[文件名],[文件名类型]  FROM  [用户试题库] where [OneselfID]=@OneselfID"
        With Me.crakdata
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = SqlLocalcommandtext
            .SqlLocalCommand.Parameters.Clear()
            ' The id is passed as a parameter, and the collection is cleared first so the previous
            ' call's parameter is not reused.
            .SqlLocalCommand.Parameters.AddWithValue("@OneselfID", FatherID)
            .SqlConnStr = Me.ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户试题库"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        crakDrugData = Me.crakdata.RetrunDataSet
        ' The knowledge point's document is unpacked from its archive and shown, as 复习重点 shows a
        ' key point. With no such row, Rows(0) throws and the buttons show 无记录!!.
        Dim Row As DataRow = crakDrugData.Tables("用户试题库").Rows(0)
        ' The browser is sent to a blank page and the loop waits for ReadyState 4 (complete)
        ' before the temp folders below are emptied.
        Me.AxWebBrowser1.Navigate("about:blank")
        Do While Me.AxWebBrowser1.ReadyState <> 4
            Application.DoEvents()
        Loop
        ' Both temp folders are emptied so that only this item's archive and unpacked file are
        ' present.
        ExamSystemFileOperation.DeleteDirFile(Me.ConnstrUserStr.RarZsdTemp, False)
        ExamSystemFileOperation.DeleteDirFile(Me.ConnstrUserStr.OfficeFileZsdTemp, False)
        ' The file name is appended straight onto RarZsdTemp, so that path needs its trailing
        ' separator.
        IO.File.WriteAllBytes(Me.ConnstrUserStr.RarZsdTemp & Row("文件名"), Row("试题内容"))
        ' The unpacked file path returned here goes to GetHtml, whose result is the address the
        ' browser opens.
        Dim WordFile As String = New WinRar().WrarDecompression(Me.ConnstrUserStr.RarZsdTemp, Me.ConnstrUserStr.OfficeFileZsdTemp, Row("文件名"), Row("文件名类型").ToString)
        Me.AxWebBrowser1.Navigate(ExamSystemFileOperation.GetHtml(Me.ConnstrUserStr.HtmlZsdTemp, WordFile))
    End Sub

    ''' <summary>
    ''' Maps the grade id to a question table (CX10101 to CX10103 all share ZK, GZ20041 to GZ20043
    ''' all share gk); an unmatched id exits without touching the grid.
    ''' </summary>
    Public Sub Get知识点(ByVal mc年级OneselfID As String, ByVal 试题分类OneselfID As String)
        Dim crakdata As New ExamSystemInDeDataDataset
        Dim crakDrugData As New System.Data.DataSet
        crakDrugData = Nothing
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
        If 用户试题库 = Nothing Then
            Exit Sub
        Else
            ' The table name comes only from the Select list above; the classification id is
            ' embedded with single quotes doubled, and only rows marked 试题资料 = 资料 are returned.
            Dim SqlLocalcommandtext As String = "SELECT [OneselfID],[试题分类OneselfID],[添加人OneselfID],[标题],[题型],[难度],[适用级别],[添加日期],[添加用户],[添加人姓名],[试题内容预览],[文理],[试题内容],[文件名],[文件名类型],[分数],[所属试卷名],[提取次数],[提取日期],[审核OneselfID],[审核用户],[审核人姓名],[审核日期],[推荐程度],[选取标志],[屏蔽标志],[日期],[试题资料],[知识点OneselfID],[状态],[是否免费],[出售价格] FROM " & 用户试题库 & " where [试题分类OneselfID]='" & Replace(试题分类OneselfID, "'", "''") & "' and [试题资料]='资料'"
            With crakdata
                .SqlRemoteCommand = Nothing
                .SqlLocalCommand.CommandText = SqlLocalcommandtext
                .SqlConnStr = Me.ConnstrUserStr.LocalConnectionString
                .SqlDaTaStr = 用户试题库
                .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
            End With
            crakDrugData = crakdata.RetrunDataSet
            ' The grid is rebound to this raw DataSet, replacing the evaluation list that Load
            ' bound.
            Me.UltraGrid我的评测.DataSource = crakDrugData
        End If
    End Sub


End Class
