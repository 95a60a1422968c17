' Maintains user question-type records in a grid. On load, a table adapter fills the typed dataset
' table, and a binding source links that table to both the grid and a text editor. Selecting a
' grid row stores its key, which the delete button uses to locate the row. Additions and deletions
' stay in memory until the save button sends every pending change to the database at once.
Imports ExamSystem.DataUpdate
Public Class 用户题型管理
    Public ConnstrUserStr As New ExamSystem.Variables.ExamSystemConnUser
    ''' <summary>
    ''' Holds the key of the last active grid row. It stays Nothing until a selection happens, so
    ''' delete does nothing before then.
    ''' </summary>
    Private OneselfID As String
    Dim crakdata As New ExamSystem.Dataset.ExamSystemInDeDataDataset
    Private TxtFileOperation As ExamSystem.Function.ExamSystemFileOperation
    Private ExamSystemDataSet As New DataUpdate.ExamSystemDataSet
    Private 用户题型TableAdapter As New DataUpdate.ExamSystemDataSetTableAdapters.用户题型TableAdapter
    Private 用户题型BindingSource As New System.Windows.Forms.BindingSource
    Private Sub 用户题型管理_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Get用户题型()
    End Sub
    Private Sub Get用户题型()
        Me.用户题型TableAdapter.Fill(Me.ExamSystemDataSet.用户题型)
        Me.用户题型BindingSource.DataSource = Me.ExamSystemDataSet
        Me.用户题型BindingSource.DataMember = "用户题型"
        Me.UltraGrid用户题型.DataSource = Me.用户题型BindingSource
        ' Binds the editor to the 题型 column of the current row. This runs only at load, because
        ' adding a second binding to the same property throws.
        Me.UltraTextEditor题型.DataBindings.Add("text", Me.用户题型BindingSource, "题型")
    End Sub
    Private Sub UltraGrid用户题型_BeforeSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid用户题型.BeforeSelectChange
        If Me.UltraGrid用户题型.ActiveRow Is Nothing = False Then
            Dim colindex As Integer = Me.UltraGrid用户题型.ActiveRow.Index
            ' Reads the key from the OneselfID cell, which stays readable even though the layout
            ' hides its column.
            Me.OneselfID = CStr(Me.UltraGrid用户题型.Rows(colindex).Cells("OneselfID").Value)
        End If
    End Sub
    Private Sub UltraGrid用户题型_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid用户题型.InitializeLayout
        ' Hides the key, audit, creator and sort columns from view without removing them from the
        ' data.
        Me.UltraGrid用户题型.DisplayLayout.Bands(0).Columns("OneSelfID").Hidden = True
        Me.UltraGrid用户题型.DisplayLayout.Bands(0).Columns("审核").Hidden = True
        Me.UltraGrid用户题型.DisplayLayout.Bands(0).Columns("审核用户OneselfID").Hidden = True
        Me.UltraGrid用户题型.DisplayLayout.Bands(0).Columns("审核用户").Hidden = True
        Me.UltraGrid用户题型.DisplayLayout.Bands(0).Columns("审核姓名").Hidden = True
        Me.UltraGrid用户题型.DisplayLayout.Bands(0).Columns("审核日期").Hidden = True
        Me.UltraGrid用户题型.DisplayLayout.Bands(0).Columns("添加OneselfID").Hidden = True
        Me.UltraGrid用户题型.DisplayLayout.Bands(0).Columns("添加用户").Hidden = True
        Me.UltraGrid用户题型.DisplayLayout.Bands(0).Columns("排序").Hidden = True
    End Sub
    Private Sub UltraButton添加题型_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton添加题型.Click
        With ExamSystemDataSet.Tables("用户题型").Rows
            ' Values are positional in table column order: a generated key, five empty strings,
            ' the current time, the user's id, username and name, the time again, and 0.
            .Add(ExamSystem.Function.ExamSystemStr.GetTimeOneself(10), "", "", "", "", "", _
                 Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"), ConnstrUserStr.OneselfID, _
                 ConnstrUserStr.用户名, ConnstrUserStr.姓名, _
                 Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"), 0)
        End With
    End Sub
    Private Sub UltraButton保存数据_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton保存数据.Click
        Try
            ' Commits edits still pending in the grid or editor into the table, so that Update
            ' sees them.
            Me.Validate()
            Me.用户题型BindingSource.EndEdit()
            Dim dat As DataUpdate.ExamSystemDataSet.用户题型DataTable = CType(ExamSystemDataSet.用户题型.GetChanges(DataRowState.Deleted), DataUpdate.ExamSystemDataSet.用户题型DataTable)
            Me.用户题型TableAdapter.Update(Me.ExamSystemDataSet.用户题型)
            ' Clears the row states so that the next save does not resend the same changes.
            Me.ExamSystemDataSet.AcceptChanges()
            MsgBox("更新完毕!!")
        Catch ex As Exception
            ' Logs the exception with the form title. Changes stay pending, so the save can be
            ' retried.
            ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
            MsgBox("更新失败!!")
        End Try

    End Sub
    Private Sub UltraButton删除题型_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton删除题型.Click
        If Me.OneselfID Is Nothing Then Exit Sub
        ' Find depends on the table's primary key. Delete only marks the row until saved, though a
        ' row added but never saved is removed at once.
        Dim row As DataRow = Me.ExamSystemDataSet.Tables("用户题型").Rows.Find(Me.OneselfID)
        If row IsNot Nothing Then
            row.Delete()
        End If
    End Sub
    Private Sub UltraButton退出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton退出.Click
        Me.Close()
    End Sub
End Class
