' A form for maintaining the 用户试卷适用级别 table. On load, the table adapter fills one DataSet table,
' and a BindingSource exposes it to both the grid and a text editor. Adding and deleting rows only
' change that in-memory table. Nothing reaches the database until the save button sends every
' pending change through the same adapter. Delete depends on the grid's selection event having
' first recorded the key of the active row.
Imports ExamSystem.Variables
Imports ExamSystem.Function

Public Class 用户试卷适用级别

    ''' <summary>
    ''' Supplies the current date and the user's ID, user name and name that are stamped onto new
    ''' rows.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystemConnUser

    ''' <summary>
    ''' Key of the grid's active row, read by the delete button; it stays Nothing until a selection
    ''' change has fired.
    ''' </summary>
    Private OneselfID As String

    Private crakdata As New Dataset.ExamSystemInDeDataDataset
    Private TxtFileOperation As ExamSystem.Function.ExamSystemFileOperation
    Private ExamSystemDataSet As New ExamSystem.DataUpdate.ExamSystemDataSet
    Private 用户试卷适用级别TableAdapter As New ExamSystem.DataUpdate.ExamSystemDataSetTableAdapters.用户试卷适用级别TableAdapter
    Private 用户试卷适用级别BindingSource As New BindingSource()

    Private Sub 用户试卷适用级别_Load(sender As Object, e As EventArgs) Handles Me.Load
        Get用户试卷适用级别()
    End Sub

    Private Sub Get用户试卷适用级别()

        用户试卷适用级别TableAdapter.Fill(ExamSystemDataSet.用户试卷适用级别)
        用户试卷适用级别BindingSource.DataSource = ExamSystemDataSet
        用户试卷适用级别BindingSource.DataMember = "用户试卷适用级别"
        ' The grid and the text editor share one BindingSource, so the editor always shows the
        ' 适用级别 value of the grid's current row.
        UltraGrid用户试卷适用级别.DataSource = 用户试卷适用级别BindingSource
        UltraTextEditor题型.DataBindings.Add("text", 用户试卷适用级别BindingSource, "适用级别")
    End Sub

    Private Sub UltraButton添加题型_Click(sender As Object, e As EventArgs) Handles UltraButton添加题型.Click

        ' Values are matched to columns by position, so this list must follow the table's column
        ' order exactly. The creation time is written three times as text in "yyyy-MM-dd HH:mm:ss" form,
        ' and the new row also records the current user's ID, user name and name.
        ExamSystemDataSet.Tables("用户试卷适用级别").Rows.Add( _
                ExamSystemStr.GetTimeOneself(10), _
                "", _
                0, _
                Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"), _
                "", _
                "", _
                "", _
                "", _
                Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"), _
                ConnstrUserStr.OneselfID, _
                ConnstrUserStr.用户名, _
                ConnstrUserStr.姓名, _
                Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"))

    End Sub

    Private Sub UltraButton保存数据_Click(sender As Object, e As EventArgs) Handles UltraButton保存数据.Click

        Try
            ' Validate commits any value still being typed in a control, and EndEdit then pushes
            ' the current row's edit into the DataTable, so Update sees it.
            Validate()
            用户试卷适用级别BindingSource.EndEdit()
            Dim dt As DataUpdate.ExamSystemDataSet.用户试卷适用级别DataTable = ExamSystemDataSet.用户试卷适用级别.GetChanges(DataRowState.Deleted)
            '更新修改的数据
            用户试卷适用级别TableAdapter.Update(ExamSystemDataSet.用户试卷适用级别)
            ' Resets every row to Unchanged, which drops deleted rows from the table, so a later
            ' save sends only new edits.
            ExamSystemDataSet.AcceptChanges()
            MsgBox("更新完毕!!")

        Catch ex As Exception
            ' The full exception text is logged along with the form caption, then the user gets a
            ' short failure message.
            Call ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Text)
            MsgBox("更新失败!!")

        End Try

    End Sub

    Private Sub UltraButton删除题型_Click(sender As Object, e As EventArgs) Handles UltraButton删除题型.Click

        If OneselfID Is Nothing Then Exit Sub
        ' Find searches by the table's primary key, so the table must have one for this lookup to
        ' work.
        Dim row As DataRow = ExamSystemDataSet.Tables("用户试卷适用级别").Rows.Find(OneselfID)
        ' A row that was added but never saved is removed at once; a saved row is only marked for
        ' deletion until the next save.
        If row IsNot Nothing Then row.Delete()

    End Sub

    Private Sub UltraButton退出_Click(sender As Object, e As EventArgs) Handles UltraButton退出.Click
        Me.Close()
    End Sub

    Private Sub UltraGrid用户题型_BeforeSelectChange(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid用户试卷适用级别.BeforeSelectChange
        If Not UltraGrid用户试卷适用级别.ActiveRow Is Nothing Then
            ' The key is read while this event fires, so it comes from whichever row is active at
            ' that moment.
            Dim x As Integer = UltraGrid用户试卷适用级别.ActiveRow.Index
            OneselfID = UltraGrid用户试卷适用级别.Rows(x).Cells("OneselfID").Value
        End If
    End Sub

    Private Sub UltraGrid用户题型_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid用户试卷适用级别.InitializeLayout
        ' Hides the key, audit, creator and sort columns, leaving only the editable fields
        ' visible.
        UltraGrid用户试卷适用级别.DisplayLayout.Bands(0).Columns("OneSelfID").Hidden = True
        UltraGrid用户试卷适用级别.DisplayLayout.Bands(0).Columns("审核").Hidden = True
        UltraGrid用户试卷适用级别.DisplayLayout.Bands(0).Columns("审核用户OneselfID").Hidden = True
        UltraGrid用户试卷适用级别.DisplayLayout.Bands(0).Columns("审核用户").Hidden = True
        UltraGrid用户试卷适用级别.DisplayLayout.Bands(0).Columns("审核姓名").Hidden = True
        UltraGrid用户试卷适用级别.DisplayLayout.Bands(0).Columns("审核日期").Hidden = True
        UltraGrid用户试卷适用级别.DisplayLayout.Bands(0).Columns("添加OneselfID").Hidden = True
        UltraGrid用户试卷适用级别.DisplayLayout.Bands(0).Columns("添加用户").Hidden = True
        UltraGrid用户试卷适用级别.DisplayLayout.Bands(0).Columns("排序").Hidden = True

    End Sub

End Class
