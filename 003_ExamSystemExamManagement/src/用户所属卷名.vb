' Maintains the 用户所试题属试卷名 table in memory and saves it on demand. A typed TableAdapter fills a
' shared DataSet, and one BindingSource shows that data in both the grid and a text editor. Add
' appends a row stamped with the current user and date. Delete removes the row whose OneselfID the
' grid last recorded. Save sends every pending insert, edit and deletion back through the same
' adapter, so nothing reaches the database before then.
Imports ExamSystem.DataUpdate.ExamSystemDataSetTableAdapters

Public Class 用户所属卷名
    Public ConnstrUserStr As New Variables.ExamSystemConnUser
    Private OneselfID As String  '定义记录选择行ID
    Dim crakdata As New Dataset.ExamSystemInDeDataDataset
    Dim TxtFileOperation As [Function].ExamSystemFileOperation
    Private ExamSystemDataSet As New DataUpdate.ExamSystemDataSet
    Private 用户所试题属试卷名TableAdapter As New 用户所试题属试卷名TableAdapter
    Private 用户所试题属试卷名BindingSource As New BindingSource

    Private Sub 用户所属卷名_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Get用户所试题属试卷名()
    End Sub


#Region "获取用户所试题属试卷名"
    Private Sub Get用户所试题属试卷名()
        用户所试题属试卷名TableAdapter.Fill(ExamSystemDataSet.用户所试题属试卷名)
        用户所试题属试卷名BindingSource.DataSource = ExamSystemDataSet
        用户所试题属试卷名BindingSource.DataMember = "用户所试题属试卷名"
        ' The grid and UltraTextEditor题型 share one BindingSource, so the editor shows and edits
        ' 所属试卷名 of the grid's current row.
        UltraGrid用户所试题属试卷名.DataSource = 用户所试题属试卷名BindingSource
        ' Runs once from Load; adding the same text binding a second time would raise an error.
        UltraTextEditor题型.DataBindings.Add(New Binding("text", 用户所试题属试卷名BindingSource, "所属试卷名"))
    End Sub

#End Region


#Region "添加用户所试题属试卷名"
    Private Sub UltraButton添加题型_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton添加题型.Click
        Dim dtDataRows As Data.DataRowCollection
        dtDataRows = ExamSystemDataSet.Tables("用户所试题属试卷名").Rows

        ' Values are positional and must match the table's column order (13 columns). The row is
        ' only stored when 保存数据 is clicked.
        dtDataRows.Add(New Object() {[Function].ExamSystemStr.GetTimeOneself(10), "", "", "", "", "", "", Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"), ConnstrUserStr.OneselfID, ConnstrUserStr.用户名, ConnstrUserStr.姓名, Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"), 0})


    End Sub


#End Region

#Region "删除用户所属卷名"
    Private Sub UltraButton删除题型_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton删除题型.Click
        Dim row As DataRow = Nothing
        ' Rows.Find searches by the table's primary key. OneselfID must hold a key recorded from
        ' the grid; if none was recorded, nothing is deleted.
        If OneselfID IsNot Nothing Then row = ExamSystemDataSet.Tables("用户所试题属试卷名").Rows.Find(OneselfID)
        ' A row added since the last save is removed outright, while any other row is marked for
        ' deletion at the next Update.
        If row IsNot Nothing AndAlso row.RowState <> DataRowState.Deleted Then row.Delete()

    End Sub
#End Region

#Region "保存用户所属卷名数据"
    Private Sub UltraButton保存数据_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton保存数据.Click
        Try
            ' Validate and EndEdit commit a value still being typed in a bound control before
            ' Update reads the changes.
            Me.Validate()
            用户所试题属试卷名BindingSource.EndEdit()
            Dim changedDataCustomers2 As DataUpdate.ExamSystemDataSet.用户所试题属试卷名DataTable = ExamSystemDataSet.用户所试题属试卷名.GetChanges(DataRowState.Deleted)
            用户所试题属试卷名TableAdapter.Update(ExamSystemDataSet.用户所试题属试卷名)
            ExamSystemDataSet.AcceptChanges()
            MsgBox("更新完毕!!")
        Catch ex As Exception
            ' After a failure the pending changes stay in the DataSet, so the save can be retried
            ' once the error is logged.
            [Function].ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
            MsgBox("更新失败!!")
        End Try
    End Sub

#End Region
#Region "退出"
    Private Sub UltraButton退出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton退出.Click
        Me.Close()
    End Sub


    Private Sub UltraGrid用户所试题属试卷名_BeforeSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid用户所试题属试卷名.BeforeSelectChange
        If UltraGrid用户所试题属试卷名.ActiveRow IsNot Nothing Then
            Dim c As Integer = UltraGrid用户所试题属试卷名.ActiveRow.Index
            ' Stores the key of the row that is active when the selection starts to change; the
            ' delete button acts on this value.
            OneselfID = UltraGrid用户所试题属试卷名.Rows(c).Cells("OneselfID").Value
        End If
    End Sub
#End Region

    Private Sub UltraGrid用户所试题属试卷名_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid用户所试题属试卷名.InitializeLayout
        ' Hides the key, review, creator and sort columns from view; they stay in the table and
        ' the add button still fills them.
        UltraGrid用户所试题属试卷名.DisplayLayout.Bands(0).Columns("OneSelfID").Hidden = True
        UltraGrid用户所试题属试卷名.DisplayLayout.Bands(0).Columns("审核").Hidden = True
        UltraGrid用户所试题属试卷名.DisplayLayout.Bands(0).Columns("审核用户OneselfID").Hidden = True
        UltraGrid用户所试题属试卷名.DisplayLayout.Bands(0).Columns("审核用户").Hidden = True
        UltraGrid用户所试题属试卷名.DisplayLayout.Bands(0).Columns("审核姓名").Hidden = True
        UltraGrid用户所试题属试卷名.DisplayLayout.Bands(0).Columns("审核日期").Hidden = True
        UltraGrid用户所试题属试卷名.DisplayLayout.Bands(0).Columns("添加OneselfID").Hidden = True
        UltraGrid用户所试题属试卷名.DisplayLayout.Bands(0).Columns("添加用户").Hidden = True
        UltraGrid用户所试题属试卷名.DisplayLayout.Bands(0).Columns("排序").Hidden = True


    End Sub

End Class
