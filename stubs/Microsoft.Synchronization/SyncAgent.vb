' Stands in for Microsoft.Synchronization.SyncAgent of Sync Services for ADO.NET: runs one
' synchronization of the configured tables between LocalProvider and RemoteProvider.
Imports Microsoft.Synchronization.Data
Imports Microsoft.Synchronization.Data.SqlServerCe

Namespace Global.Microsoft.Synchronization

    Public Class SyncAgent
        Public ReadOnly Property Configuration As New SyncConfiguration
        Public Property LocalProvider As SqlCeClientSyncProvider
        Public Property RemoteProvider As ServerSyncProviderProxy

        ''' <summary>
        ''' Tables synchronized for the first time are first made locally from the server's schema as
        ''' their CreationOption says. Then the tables upload their local changes (UploadOnly,
        ''' Bidirectional) and apply the server's (DownloadOnly, Bidirectional, Snapshot). A failure
        ''' to reach the server throws; rows the server or the local database refuse are counted as failed.
        ''' </summary>
        Public Function Synchronize() As SyncStatistics
            Dim stats As New SyncStatistics With {.SyncStartTime = Now}
            Dim session As New SyncSession()
            Dim info As SyncServerInfo = RemoteProvider.GetServerInfo(session)
            For Each table As SyncTable In Configuration.SyncTables
                If Array.IndexOf(info.TableNames, table.TableName) < 0 Then Throw New InvalidOperationException("The server does not synchronize table " & table.TableName & ".")
            Next
            LocalProvider.Connect()
            Try
                Dim fresh As New List(Of SyncTable)
                For Each table As SyncTable In Configuration.SyncTables
                    If Not LocalProvider.IsInitialized(table.TableName) Then fresh.Add(table)
                Next
                If fresh.Count > 0 Then
                    Dim schema As SyncSchema = RemoteProvider.GetSchema((From table In fresh Select table.TableName).ToArray(), session)
                    For Each table As SyncTable In fresh
                        LocalProvider.CreateTable(table, If(schema.SchemaDataSet.Tables.Contains(table.TableName), schema.SchemaDataSet.Tables(table.TableName), Nothing))
                    Next
                End If
                ' One message each way carries the tables (each table still its own transaction on
                ' either side), as every call over the service costs a round trip.
                Dim uploads As New DataSet()
                For Each table As SyncTable In Configuration.SyncTables
                    If table.SyncDirection = SyncDirection.UploadOnly OrElse table.SyncDirection = SyncDirection.Bidirectional Then
                        Dim changes As DataTable = LocalProvider.GetChanges(table)
                        If changes.Rows.Count > 0 Then uploads.Tables.Add(changes)
                    End If
                Next
                If uploads.Tables.Count > 0 Then
                    Dim result As SyncContext = RemoteProvider.ApplyChanges(Metadata(From changes As DataTable In uploads.Tables Select changes.TableName), uploads, session)
                    stats.UploadChangesApplied = result.ChangesApplied
                    stats.UploadChangesFailed = result.ChangesFailed
                    For Each table As SyncTable In Configuration.SyncTables
                        If uploads.Tables.Contains(table.TableName) Then LocalProvider.AcceptChanges(table, uploads.Tables(table.TableName), If(result.DataSet.Tables.Contains(table.TableName), result.DataSet.Tables(table.TableName), Nothing))
                    Next
                End If
                Dim downloads As List(Of SyncTable) = (From table In Configuration.SyncTables Where table.SyncDirection <> SyncDirection.UploadOnly).ToList()
                If downloads.Count > 0 Then
                    Dim result As SyncContext = RemoteProvider.GetChanges(Metadata(From table In downloads Select table.TableName), session)
                    For Each table As SyncTable In downloads
                        LocalProvider.ApplyChanges(table, result.DataSet.Tables(table.TableName), stats)
                    Next
                End If
            Finally
                LocalProvider.Disconnect()
            End Try
            stats.SyncCompleteTime = Now
            Return stats
        End Function

        Private Shared Function Metadata(ByVal tableNames As IEnumerable(Of String)) As SyncGroupMetadata
            Dim group As New SyncGroupMetadata()
            group.TableNames.AddRange(tableNames)
            Return group
        End Function
    End Class

End Namespace
