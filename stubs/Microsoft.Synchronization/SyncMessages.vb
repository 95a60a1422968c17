' Stands in for the message types of Sync Services for ADO.NET that the project's WCF contract
' ILocalDataCacheSyncContract carries: SyncSession, SyncGroupMetadata, SyncContext, SyncSchema,
' SyncServerInfo (data contracts, so basicHttpBinding passes them).
Imports System.Runtime.Serialization

Namespace Global.Microsoft.Synchronization.Data

    <DataContract()> Public Class SyncSession
    End Class

    ''' <summary>The tables a GetChanges or ApplyChanges call is about.</summary>
    <DataContract()> Public Class SyncGroupMetadata
        <DataMember()> Public Property TableNames As New System.Collections.Generic.List(Of String)
    End Class

    ''' <summary>
    ''' GetChanges: the server's rows, one DataTable a table. ApplyChanges: how many uploaded rows the
    ''' server applied and refused, the refused ones (their keys) in DataSet.
    ''' </summary>
    <DataContract()> Public Class SyncContext
        <DataMember()> Public Property DataSet As System.Data.DataSet
        <DataMember()> Public Property ChangesApplied As Integer
        <DataMember()> Public Property ChangesFailed As Integer
    End Class

    ''' <summary>The server's tables: columns and primary keys, no rows.</summary>
    <DataContract()> Public Class SyncSchema
        <DataMember()> Public Property SchemaDataSet As System.Data.DataSet
    End Class

    ''' <summary>The tables the server synchronizes.</summary>
    <DataContract()> Public Class SyncServerInfo
        <DataMember()> Public Property TableNames As String()
    End Class

End Namespace
