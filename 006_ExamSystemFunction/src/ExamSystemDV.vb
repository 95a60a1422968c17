Public Class ExamSystemDV

    '按条件筛选数据集中的表
    Public Shared Function GetDataView(ByVal RowFilter As String, ByVal TableName As String, ByVal ds As DataSet, ByVal Mode As String) As DataView
        Return New DataView(ds.Tables(TableName), RowFilter, "", DataViewRowState.CurrentRows)
    End Function

    '按条件筛选后的行数
    Public Shared Function GetDataViewCount(ByVal RowFilter As String, ByVal TableName As String, ByVal ds As DataSet, ByVal Mode As String) As Integer
        Return GetDataView(RowFilter, TableName, ds, Mode).Count
    End Function
End Class
