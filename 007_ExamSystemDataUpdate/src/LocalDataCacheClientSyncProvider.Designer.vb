Partial Public Class LocalDataCacheClientSyncProvider
    Inherits Microsoft.Synchronization.Data.SqlServerCe.SqlCeClientSyncProvider

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.ConnectionString = Global.ExamSystem.DataUpdate.My.MySettings.Default.ClientExamSystemConnectionString
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal connectionString As String)
        MyBase.New()
        Me.ConnectionString = connectionString
    End Sub
End Class
