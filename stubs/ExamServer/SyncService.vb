' Stands in for the exam system's sync service (the WCF service over the server database that the
' client's LocalDataCacheSyncAgent reaches through 007's LocalDataCacheSyncContractClient): it
' implements the project's SynServiceExamSystem.ILocalDataCacheSyncContract over basicHttpBinding
' on the ExamServer's SQLite store. Rows are matched by the store tables' primary keys.
Imports System.ServiceModel
Imports Microsoft.Synchronization.Data
Imports Mono.Data.Sqlite

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class SyncService
    Implements SynServiceExamSystem.ILocalDataCacheSyncContract

    Private ReadOnly _storePath As String
    Private _host As ServiceHost

    Public Sub New(ByVal storePath As String)
        _storePath = storePath
    End Sub

    ' Whole tables travel in one message, hence the large limits.
    Public Sub Start(ByVal address As String)
        AddCacheColumns()
        Dim binding As New BasicHttpBinding() With {.MaxReceivedMessageSize = Integer.MaxValue}
        binding.ReaderQuotas = Xml.XmlDictionaryReaderQuotas.Max
        _host = New ServiceHost(Me, New Uri(address))
        _host.AddServiceEndpoint(GetType(SynServiceExamSystem.ILocalDataCacheSyncContract), binding, "")
        ' Mono's ServiceHost.Open leaves a transaction of its own as the caller's ambient one, which
        ' the caller's later database connections would join and never commit: it is put back.
        Dim ambient As Transactions.Transaction = Transactions.Transaction.Current
        _host.Open()
        Transactions.Transaction.Current = ambient
    End Sub

    Public Sub [Stop]()
        _host.Close()
    End Sub

    ''' <summary>
    ''' The store's tables have the columns of 008's entities. The server database's tables also had
    ''' the columns only the client reads (its cache tables are made from the server's on the first
    ''' sync): those of the local schema Examsystem.sql that the store lacks are added.
    ''' </summary>
    Private Sub AddCacheColumns()
        Using schema As New SqliteConnection("Data Source=:memory:"), conn As SqliteConnection = Connect()
            schema.Open()
            For Each batch As String In Text.RegularExpressions.Regex.Split(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Examsystem.sql")), "^\s*GO\s*$", Text.RegularExpressions.RegexOptions.Multiline)
                If batch.Trim() <> "" Then Call New SqliteCommand(batch, schema).ExecuteNonQuery()
            Next
            For Each table As String In Names(schema, "SELECT name FROM sqlite_master WHERE type = 'table'")
                Dim present As List(Of String) = Names(conn, "PRAGMA table_info(" & ExamStore.Q(table) & ")", 1)
                If present.Count = 0 Then Continue For
                Using cmd As New SqliteCommand("PRAGMA table_info(" & ExamStore.Q(table) & ")", schema)
                    Using reader As SqliteDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            If Not present.Contains(reader.GetString(1)) Then Call New SqliteCommand("ALTER TABLE " & ExamStore.Q(table) & " ADD COLUMN " & ExamStore.Q(reader.GetString(1)) & " " & reader.GetString(2), conn).ExecuteNonQuery()
                        End While
                    End Using
                End Using
            Next
        End Using
    End Sub

    ' The text in the given field of each row the query returns.
    Private Shared Function Names(ByVal conn As SqliteConnection, ByVal sql As String, Optional ByVal field As Integer = 0) As List(Of String)
        Names = New List(Of String)
        Using cmd As New SqliteCommand(sql, conn), reader As SqliteDataReader = cmd.ExecuteReader()
            While reader.Read()
                Names.Add(reader.GetString(field))
            End While
        End Using
    End Function

    Private Function Connect() As SqliteConnection
        Dim conn As New SqliteConnection("Data Source=" & _storePath & ";Version=3;Default Timeout=30")
        conn.Open()
        Return conn
    End Function

    Public Function GetServerInfo(ByVal syncSession As SyncSession) As SyncServerInfo Implements SynServiceExamSystem.ILocalDataCacheSyncContract.GetServerInfo
        Using conn As SqliteConnection = Connect()
            Return New SyncServerInfo With {.TableNames = Names(conn, "SELECT name FROM sqlite_master WHERE type = 'table'").ToArray()}
        End Using
    End Function

    Public Function GetSchema(ByVal tableNames() As String, ByVal syncSession As SyncSession) As SyncSchema Implements SynServiceExamSystem.ILocalDataCacheSyncContract.GetSchema
        Dim data As New DataSet()
        Using conn As SqliteConnection = Connect()
            For Each name As String In tableNames
                Using adapter As New SqliteDataAdapter("SELECT * FROM " & ExamStore.Q(name), conn)
                    adapter.FillSchema(data.Tables.Add(name), SchemaType.Source)
                End Using
            Next
        End Using
        Return New SyncSchema With {.SchemaDataSet = data}
    End Function

    Public Function GetChanges(ByVal groupMetadata As SyncGroupMetadata, ByVal syncSession As SyncSession) As SyncContext Implements SynServiceExamSystem.ILocalDataCacheSyncContract.GetChanges
        Dim data As New DataSet()
        Using conn As SqliteConnection = Connect()
            For Each name As String In groupMetadata.TableNames
                Using adapter As New SqliteDataAdapter("SELECT * FROM " & ExamStore.Q(name), conn)
                    adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    adapter.Fill(data.Tables.Add(name))
                End Using
            Next
        End Using
        Return New SyncContext With {.DataSet = data}
    End Function

    ''' <summary>
    ''' Added and modified rows are written by key (updated where the key is on the server, else
    ''' inserted), deleted rows deleted by key; the columns the store lacks are left out. A row the
    ''' store refuses is counted as failed and sent back (its key) in the result.
    ''' </summary>
    Public Function ApplyChanges(ByVal groupMetadata As SyncGroupMetadata, ByVal dataSet As DataSet, ByVal syncSession As SyncSession) As SyncContext Implements SynServiceExamSystem.ILocalDataCacheSyncContract.ApplyChanges
        Dim result As New SyncContext With {.DataSet = New DataSet()}
        Using conn As SqliteConnection = Connect()
            For Each changes As DataTable In dataSet.Tables
                Dim store As New DataTable()
                Using adapter As New SqliteDataAdapter("SELECT * FROM " & ExamStore.Q(changes.TableName) & " WHERE 0 = 1", conn)
                    adapter.FillSchema(store, SchemaType.Source)
                End Using
                Dim columns As List(Of String) = (From c As DataColumn In store.Columns Where changes.Columns.Contains(c.ColumnName) Select c.ColumnName).ToList()
                Dim keys As List(Of String) = (From c As DataColumn In store.PrimaryKey Select c.ColumnName).ToList()
                Dim failed As DataTable = result.DataSet.Tables.Add(changes.TableName)
                For Each key As String In keys
                    failed.Columns.Add(key, changes.Columns(key).DataType)
                Next
                Using tx As SqliteTransaction = conn.BeginTransaction()
                    For Each row As DataRow In changes.Rows
                        Dim version As DataRowVersion = If(row.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Current)
                        Try
                            Using cmd As New SqliteCommand(conn) With {.Transaction = tx}
                                Dim where As String = String.Join(" AND ", keys.Select(Function(k) ExamStore.Q(k) & " = " & Param(cmd, row(k, version))))
                                If row.RowState = DataRowState.Deleted Then
                                    cmd.CommandText = "DELETE FROM " & ExamStore.Q(changes.TableName) & " WHERE " & where
                                    cmd.ExecuteNonQuery()
                                Else
                                    cmd.CommandText = "UPDATE " & ExamStore.Q(changes.TableName) & " SET " & String.Join(", ", columns.Select(Function(c) ExamStore.Q(c) & " = " & Param(cmd, row(c)))) & " WHERE " & where
                                    If cmd.ExecuteNonQuery() = 0 Then
                                        cmd.Parameters.Clear()
                                        cmd.CommandText = "INSERT INTO " & ExamStore.Q(changes.TableName) & " (" & String.Join(", ", columns.Select(Function(c) ExamStore.Q(c))) & ") VALUES (" & String.Join(", ", columns.Select(Function(c) Param(cmd, row(c)))) & ")"
                                        cmd.ExecuteNonQuery()
                                    End If
                                End If
                            End Using
                            result.ChangesApplied += 1
                        Catch ex As SqliteException
                            result.ChangesFailed += 1
                            failed.Rows.Add(keys.Select(Function(k) row(k, version)).ToArray())
                        End Try
                    Next
                    tx.Commit()
                End Using
            Next
        End Using
        Return result
    End Function

    Private Shared Function Param(ByVal cmd As SqliteCommand, ByVal value As Object) As String
        Dim name As String = "@p" & cmd.Parameters.Count
        cmd.Parameters.Add(New SqliteParameter(name, value))
        Return name
    End Function

End Class
