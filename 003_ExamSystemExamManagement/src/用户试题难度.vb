' Edits the 用户试题难度 table in a Windows Forms window. On load, a table adapter fills a typed
' DataSet, and one BindingSource feeds both the Infragistics grid and a text editor bound to 试题难度.
' Selecting in the grid records the current row's OneselfID, which the delete button uses. The add
' button appends a row stamped with the current user and date. Nothing reaches the database until
' the save button sends all pending changes through the adapter.
Imports ExamSystem.DataUpdate.ExamSystemDataSetTableAdapters

Public Class 用户试题难度

    Sub New()
        InitializeComponent()
    End Sub

    '调用数据库链接信息
    Public ConnstrUserStr As New ExamSystem.Variables.ExamSystemConnUser
    ''' <summary>
    ''' Key of the row that was active when the grid selection last began changing; it stays Nothing
    ''' until then, so delete does nothing.
    ''' </summary>
    Private OneselfID As String
    Private crakdata As New ExamSystem.Dataset.ExamSystemInDeDataDataset '数据加密解密
    Private TxtFileOperation As ExamSystem.Function.ExamSystemFileOperation '文本文档操作
    Private ExamSystemDataSet As New ExamSystem.DataUpdate.ExamSystemDataSet
    Private 用户试题难度TableAdapter As New ExamSystem.DataUpdate.ExamSystemDataSetTableAdapters.用户试题难度TableAdapter
    Private 用户试题难度BindingSource As New System.Windows.Forms.BindingSource

    Private Sub 用户试题难度管理_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '1.0 获取用户试题难度信息
        Get用户试题难度()
    End Sub

    ''' <summary>
    ''' Sul_获取用户试题难度
    ''' 获取用户试题难度信息
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Get用户试题难度()
        '1.0 获取用户试题难度信息
        用户试题难度TableAdapter.Fill(ExamSystemDataSet.用户试题难度)
        用户试题难度BindingSource.DataSource = ExamSystemDataSet
        用户试题难度BindingSource.DataMember = "用户试题难度"
        ' The grid and the text editor share this BindingSource, so both stay on the same current
        ' row.
        UltraGrid用户试题难度.DataSource = 用户试题难度BindingSource
        '2.0 进行绑定
        Me.UltraTextEditor题型.DataBindings.Add("text", 用户试题难度BindingSource, "试题难度")
    End Sub

    ''' <summary>
    ''' Sub_行改变时设置当前行OneselfID
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub UltraGrid用户试题难度_BeforeSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles UltraGrid用户试题难度.BeforeSelectChange
        If Me.UltraGrid用户试题难度.ActiveRow IsNot Nothing Then
            ' The key is read from the active row at the moment the selection starts to change.
            Dim NewRowIndex As Integer = Me.UltraGrid用户试题难度.ActiveRow.Index
            Me.OneselfID = CStr(UltraGrid用户试题难度.Rows(NewRowIndex).Cells("OneselfID").Value)
        End If
    End Sub

    ''' <summary>
    ''' Sul_隐藏列
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub UltraGrid用户试题难度_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid用户试题难度.InitializeLayout
        ' Hides the key and audit columns; every name here must match a column of the bound table.
        UltraGrid用户试题难度.DisplayLayout.Bands(0).Columns("OneSelfID").Hidden = True
        UltraGrid用户试题难度.DisplayLayout.Bands(0).Columns("审核").Hidden = True
        UltraGrid用户试题难度.DisplayLayout.Bands(0).Columns("审核用户OneselfID").Hidden = True
        UltraGrid用户试题难度.DisplayLayout.Bands(0).Columns("审核用户").Hidden = True
        UltraGrid用户试题难度.DisplayLayout.Bands(0).Columns("审核姓名").Hidden = True
        UltraGrid用户试题难度.DisplayLayout.Bands(0).Columns("审核日期").Hidden = True
        UltraGrid用户试题难度.DisplayLayout.Bands(0).Columns("添加OneselfID").Hidden = True
        UltraGrid用户试题难度.DisplayLayout.Bands(0).Columns("添加用户").Hidden = True
        UltraGrid用户试题难度.DisplayLayout.Bands(0).Columns("排序").Hidden = True
    End Sub

    ''' <summary>
    ''' Sub_添加题型
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub UltraButton添加题型_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton添加题型.Click
        '1.0 添加用户题型
        Dim rows = ExamSystemDataSet.Tables("用户试题难度").Rows
        ' Values are positional, so they must follow the table's column order: the
        ' GetTimeOneself(10) value, "123", four blanks, the formatted date, the first 用户表 row's
        ' OneselfID, 用户名 and 姓名, the date again, and 0. 用户表 must hold at least one row.
        rows.Add(ExamSystem.Function.ExamSystemStr.GetTimeOneself(10), "123", "", "", "", "", Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"), ConnstrUserStr.用户表.Rows(0)("OneselfID"), ConnstrUserStr.用户表.Rows(0)("用户名"), ConnstrUserStr.用户表.Rows(0)("姓名"), Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"), 0)
        用户试题难度BindingSource.EndEdit()
        用户试题难度BindingSource.MoveLast()
    End Sub

    ''' <summary>
    ''' Sub_更新数据
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub UltraButton保存数据_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton保存数据.Click
        Try
            ' Validate and EndEdit push any unfinished cell or text edit into the DataTable, so
            ' Update includes it.
            Me.Validate()
            Me.用户试题难度BindingSource.EndEdit()
            Dim deledRole As DataUpdate.ExamSystemDataSet.用户试题难度DataTable
            deledRole = Me.ExamSystemDataSet.用户试题难度.GetChanges(DataRowState.Deleted)
            ' Update issues an insert, update or delete for each row according to its row state.
            ' AcceptChanges then clears those states so the next save does not resend them.
            Me.用户试题难度TableAdapter.Update(Me.ExamSystemDataSet.Tables("用户试题难度"))
            Me.ExamSystemDataSet.AcceptChanges()
            MsgBox("更新完毕!!")
        Catch ex As Exception
            ' On failure, the exception text and the form caption go to SaveTxt, and AcceptChanges
            ' is skipped.
            ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
            MsgBox("更新失败!!")
        End Try
    End Sub


    ''' <summary>
    ''' Sub_删除试题类型
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub UltraButton删除题型_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton删除题型.Click
        If OneselfID Is Nothing Then Exit Sub
        ' Rows.Find needs a primary key on the table. Delete only marks the row, and the database
        ' row is removed on the next save.
        Dim foundRow As DataRow = Me.ExamSystemDataSet.Tables("用户试题难度").Rows.Find(OneselfID)
        If foundRow IsNot Nothing Then foundRow.Delete()
    End Sub

    ''' <summary>
    ''' Sub_退出程序
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub UltraButton退出_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton退出.Click
        ' Closing does not save pending DataSet changes.
        Me.Close()
    End Sub

End Class
