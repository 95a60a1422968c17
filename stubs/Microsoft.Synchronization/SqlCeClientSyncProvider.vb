' Stands in for Microsoft.Synchronization.Data.SqlServerCe.SqlCeClientSyncProvider of Sync
' Services for ADO.NET: the agent's local side, the SQL Server Compact cache database (reached
' through the System.Data.SqlServerCe stand-in).
'
' Change tracking: the table __SyncRows keeps, for each row of a synced table, a hash of the row
' as it stood after the last exchange with the server. A local row whose hash differs from it (or
' that has none) was inserted or changed since; a recorded key missing locally was deleted. A server
' row whose hash, laid over the local row, differs from it was changed on the server since.
' __SyncTables lists the tables whose first synchronization (table creation) is done.
Imports System.Data.Common
Imports System.Data.SqlServerCe
Imports System.Collections.Generic
Imports System.Globalization

Namespace Global.Microsoft.Synchronization.Data.SqlServerCe

    Public Class SqlCeClientSyncProvider
        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String

        Private _conn As SqlCeConnection
        Private _tx As DbTransaction

        Friend Sub Connect()
            _conn = New SqlCeConnection(ConnectionString)
            _conn.Open()
            If Not TableExists("__SyncTables") Then Execute("CREATE TABLE [__SyncTables] ([TableName] nvarchar(100) NOT NULL PRIMARY KEY)")
            If Not TableExists("__SyncRows") Then Execute("CREATE TABLE [__SyncRows] ([TableName] nvarchar(100) NOT NULL, [RowKey] nvarchar(400) NOT NULL, [RowHash] nvarchar(32) NOT NULL, PRIMARY KEY ([TableName], [RowKey]))")
        End Sub

        Friend Sub Disconnect()
            If _conn IsNot Nothing Then _conn.Dispose()
            _conn = Nothing
        End Sub

        Friend Function IsInitialized(ByVal tableName As String) As Boolean
            Return CInt(Scalar("SELECT COUNT(*) FROM [__SyncTables] WHERE [TableName] = @p0", tableName)) > 0
        End Function

        ''' <summary>The first synchronization of a table: makes the local table from the server's as the option says.</summary>
        Friend Sub CreateTable(ByVal table As SyncTable, ByVal serverTable As DataTable)
            Dim exists As Boolean = TableExists(table.TableName)
            Select Case table.CreationOption
                Case TableCreationOption.CreateNewTableOrFail
                    If exists Then Throw New InvalidOperationException("The client database already has table " & table.TableName & ".")
                Case TableCreationOption.UseExistingTableOrFail
                    If Not exists Then Throw New InvalidOperationException("The client database has no table " & table.TableName & ".")
                Case TableCreationOption.TruncateExistingOrCreateNewTable
                    If exists Then Execute("DELETE FROM [" & table.TableName & "]")
                Case TableCreationOption.DropExistingOrCreateNewTable
                    If exists Then Execute("DROP TABLE [" & table.TableName & "]")
                    exists = False
            End Select
            If Not exists Then
                If serverTable Is Nothing Then Throw New InvalidOperationException("The server sent no schema for table " & table.TableName & ".")
                Execute(CreateTableSql(serverTable))
            End If
            Execute("DELETE FROM [__SyncRows] WHERE [TableName] = @p0", table.TableName)
            Execute("INSERT INTO [__SyncTables] ([TableName]) VALUES (@p0)", table.TableName)
        End Sub

        ''' <summary>The local changes of one table since the last sync: inserted, updated and deleted rows (a deleted one with its key only).</summary>
        Friend Function GetChanges(ByVal table As SyncTable) As DataTable
            Dim local As DataTable = ReadTable(table.TableName)
            Dim known As Dictionary(Of String, String) = ReadHashes(table.TableName)
            Dim changes As DataTable = local.Clone()
            For Each column As DataColumn In changes.Columns
                column.AllowDBNull = column.AllowDBNull OrElse Array.IndexOf(changes.PrimaryKey, column) < 0
            Next
            For Each row As DataRow In local.Rows
                Dim key As String = KeyOf(row)
                Dim hash As String = Nothing
                If Not known.TryGetValue(key, hash) Then
                    changes.ImportRow(row)
                    changes.Rows(changes.Rows.Count - 1).SetAdded()
                ElseIf hash <> HashOf(row) Then
                    changes.ImportRow(row)
                    changes.Rows(changes.Rows.Count - 1).SetModified()
                End If
            Next
            Dim present As New HashSet(Of String)(From row As DataRow In local.Rows Select KeyOf(row))
            For Each key As String In known.Keys
                If Not present.Contains(key) Then
                    Dim gone As DataRow = changes.NewRow()
                    Dim parts() As String = key.Split(ControlChars.NullChar)
                    For i As Integer = 0 To changes.PrimaryKey.Length - 1
                        gone(changes.PrimaryKey(i)) = parts(i)
                    Next
                    changes.Rows.Add(gone)
                    gone.AcceptChanges()
                    gone.Delete()
                End If
            Next
            Return changes
        End Function

        ''' <summary>
        ''' After an upload: the rows the server applied are recorded as now on the server; those it
        ''' refused (their keys in failed) stay changes, to go again next time.
        ''' </summary>
        Friend Sub AcceptChanges(ByVal table As SyncTable, ByVal changes As DataTable, ByVal failed As DataTable)
            Dim refused As New HashSet(Of String)
            If failed IsNot Nothing Then
                For Each row As DataRow In failed.Rows
                    refused.Add(KeyOf(row, changes.PrimaryKey))
                Next
            End If
            _tx = _conn.BeginTransaction()
            Try
                For Each row As DataRow In changes.Rows
                    Dim version As DataRowVersion = If(row.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Current)
                    Dim key As String = KeyOf(row, changes.PrimaryKey, version)
                    If refused.Contains(key) Then Continue For
                    If row.RowState = DataRowState.Deleted Then
                        Execute("DELETE FROM [__SyncRows] WHERE [TableName] = @p0 AND [RowKey] = @p1", table.TableName, key)
                    Else
                        SaveHash(table.TableName, key, HashOf(row))
                    End If
                Next
                _tx.Commit()
            Finally
                _tx.Dispose()
                _tx = Nothing
            End Try
        End Sub

        ''' <summary>Applies the server's rows of one table that changed there since the last sync (for a snapshot, all of them).</summary>
        Friend Sub ApplyChanges(ByVal table As SyncTable, ByVal server As DataTable, ByVal stats As SyncStatistics)
            Dim local As DataTable = ReadTable(table.TableName)
            Dim known As Dictionary(Of String, String) = ReadHashes(table.TableName)
            Dim snapshot As Boolean = table.SyncDirection = SyncDirection.Snapshot

            _tx = _conn.BeginTransaction()
            Try
                If snapshot Then
                    ' A snapshot replaces the whole table each time.
                    Execute("DELETE FROM [" & table.TableName & "]")
                    Execute("DELETE FROM [__SyncRows] WHERE [TableName] = @p0", table.TableName)
                    local.Clear()
                    known.Clear()
                End If
                Dim seen As New HashSet(Of String)
                For Each serverRow As DataRow In server.Rows
                    Dim key As String = KeyOf(serverRow, local.PrimaryKey)
                    seen.Add(key)
                    Dim localRow As DataRow = local.Rows.Find(KeysOf(serverRow, local.PrimaryKey))
                    ' The server's row laid over the local one: columns the server lacks keep their local value.
                    Dim merged As DataRow = local.NewRow()
                    If localRow IsNot Nothing Then merged.ItemArray = localRow.ItemArray
                    For Each column As DataColumn In local.Columns
                        If server.Columns.Contains(column.ColumnName) Then merged(column) = serverRow(column.ColumnName)
                    Next
                    Dim hash As String = HashOf(merged)
                    Dim previous As String = Nothing
                    If known.TryGetValue(key, previous) AndAlso previous = hash Then Continue For ' not changed on the server
                    If localRow IsNot Nothing AndAlso HashOf(localRow) = hash Then
                        SaveHash(table.TableName, key, hash)
                        Continue For
                    End If
                    Try
                        If localRow Is Nothing Then InsertRow(merged) Else UpdateRow(merged)
                        SaveHash(table.TableName, key, hash)
                        stats.DownloadChangesApplied += 1
                    Catch ex As DbException
                        stats.DownloadChangesFailed += 1
                    End Try
                Next
                ' Rows deleted on the server: deleted here too unless changed here since the last sync.
                For Each pair As KeyValuePair(Of String, String) In known
                    If seen.Contains(pair.Key) Then Continue For
                    Dim localRow As DataRow = local.Rows.Find(pair.Key.Split(ControlChars.NullChar))
                    If localRow IsNot Nothing AndAlso HashOf(localRow) = pair.Value Then
                        DeleteRow(localRow)
                        stats.DownloadChangesApplied += 1
                    End If
                    If localRow Is Nothing OrElse HashOf(localRow) = pair.Value Then Execute("DELETE FROM [__SyncRows] WHERE [TableName] = @p0 AND [RowKey] = @p1", table.TableName, pair.Key)
                Next
                _tx.Commit()
            Finally
                _tx.Dispose()
                _tx = Nothing
            End Try
        End Sub

        Private Function ReadTable(ByVal tableName As String) As DataTable
            Dim table As New DataTable(tableName)
            Using adapter As New SqlCeDataAdapter("SELECT * FROM [" & tableName & "]", _conn)
                adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                adapter.Fill(table)
            End Using
            For Each column As DataColumn In table.Columns
                column.ReadOnly = False
            Next
            If table.PrimaryKey.Length = 0 Then Throw New InvalidOperationException("Table " & tableName & " has no primary key, so it cannot be synchronized.")
            Return table
        End Function

        Private Function ReadHashes(ByVal tableName As String) As Dictionary(Of String, String)
            Dim hashes As New Dictionary(Of String, String)
            Using cmd As DbCommand = Command("SELECT [RowKey], [RowHash] FROM [__SyncRows] WHERE [TableName] = @p0", tableName)
                Using reader As DbDataReader = cmd.ExecuteReader()
                    While reader.Read()
                        hashes(reader.GetString(0)) = reader.GetString(1)
                    End While
                End Using
            End Using
            Return hashes
        End Function

        Private Sub SaveHash(ByVal tableName As String, ByVal key As String, ByVal hash As String)
            Execute("DELETE FROM [__SyncRows] WHERE [TableName] = @p0 AND [RowKey] = @p1", tableName, key)
            Execute("INSERT INTO [__SyncRows] ([TableName], [RowKey], [RowHash]) VALUES (@p0, @p1, @p2)", tableName, key, hash)
        End Sub

        Private Sub InsertRow(ByVal row As DataRow)
            Dim columns As DataColumnCollection = row.Table.Columns
            Dim names As New List(Of String)
            Dim marks As New List(Of String)
            For i As Integer = 0 To columns.Count - 1
                names.Add("[" & columns(i).ColumnName & "]")
                marks.Add("@p" & i)
            Next
            Execute("INSERT INTO [" & row.Table.TableName & "] (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", marks) & ")", row.ItemArray)
        End Sub

        Private Sub UpdateRow(ByVal row As DataRow)
            Dim columns As DataColumnCollection = row.Table.Columns
            Dim sets As New List(Of String)
            For i As Integer = 0 To columns.Count - 1
                sets.Add("[" & columns(i).ColumnName & "] = @p" & i)
            Next
            Dim values As New List(Of Object)(row.ItemArray)
            Execute("UPDATE [" & row.Table.TableName & "] SET " & String.Join(", ", sets) & " WHERE " & KeyWhere(row.Table, values), values.ToArray())
        End Sub

        Private Sub DeleteRow(ByVal row As DataRow)
            Dim values As New List(Of Object)
            Execute("DELETE FROM [" & row.Table.TableName & "] WHERE " & KeyWhere(row.Table, values, row), values.ToArray())
        End Sub

        ' Appends the key values to values and returns the WHERE clause naming them.
        Private Shared Function KeyWhere(ByVal table As DataTable, ByVal values As List(Of Object), Optional ByVal row As DataRow = Nothing) As String
            Dim parts As New List(Of String)
            For Each column As DataColumn In table.PrimaryKey
                parts.Add("[" & column.ColumnName & "] = @p" & values.Count)
                values.Add(If(row Is Nothing, values(column.Ordinal), row(column)))
            Next
            Return String.Join(" AND ", parts)
        End Function

        Private Shared Function KeysOf(ByVal row As DataRow, ByVal key() As DataColumn, Optional ByVal version As DataRowVersion = DataRowVersion.Current) As Object()
            Return (From column In key Select row(column.ColumnName, version)).ToArray()
        End Function

        Private Shared Function KeyOf(ByVal row As DataRow, Optional ByVal key() As DataColumn = Nothing, Optional ByVal version As DataRowVersion = DataRowVersion.Current) As String
            Return String.Join(ControlChars.NullChar, From value In KeysOf(row, If(key, row.Table.PrimaryKey), version) Select Normal(value))
        End Function

        Private Shared Function HashOf(ByVal row As DataRow) As String
            Dim text As String = String.Join(ControlChars.NullChar & "|", From value In row.ItemArray Select Normal(value))
            Using md5 As Security.Cryptography.MD5 = Security.Cryptography.MD5.Create()
                Return BitConverter.ToString(md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(text))).Replace("-", "")
            End Using
        End Function

        ' One spelling per value whatever its type on either side.
        Private Shared Function Normal(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return "<null>"
            If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss.fffffff", CultureInfo.InvariantCulture)
            If TypeOf value Is Boolean Then Return If(CBool(value), "1", "0")
            If TypeOf value Is Byte() Then Return Convert.ToBase64String(CType(value, Byte()))
            If TypeOf value Is Double OrElse TypeOf value Is Single Then Return CDbl(value).ToString("R", CultureInfo.InvariantCulture)
            If TypeOf value Is Decimal Then Return CDec(value).ToString("0.############################", CultureInfo.InvariantCulture)
            Return Convert.ToString(value, CultureInfo.InvariantCulture)
        End Function

        Private Shared Function CreateTableSql(ByVal table As DataTable) As String
            Dim parts As New List(Of String)
            For Each column As DataColumn In table.Columns
                parts.Add("[" & column.ColumnName & "] " & SqlType(column) & If(column.AllowDBNull, "", " NOT NULL"))
            Next
            If table.PrimaryKey.Length > 0 Then parts.Add("PRIMARY KEY (" & String.Join(", ", From column In table.PrimaryKey Select "[" & column.ColumnName & "]") & ")")
            Return "CREATE TABLE [" & table.TableName & "] (" & String.Join(", ", parts) & ")"
        End Function

        Private Shared Function SqlType(ByVal column As DataColumn) As String
            Select Case Type.GetTypeCode(column.DataType)
                Case TypeCode.String
                    Return If(column.MaxLength > 0 AndAlso column.MaxLength <= 4000, "nvarchar(" & column.MaxLength & ")", "ntext")
                Case TypeCode.Int32 : Return "int"
                Case TypeCode.Int64 : Return "bigint"
                Case TypeCode.Int16 : Return "smallint"
                Case TypeCode.Byte : Return "tinyint"
                Case TypeCode.Boolean : Return "bit"
                Case TypeCode.DateTime : Return "datetime"
                Case TypeCode.Decimal : Return "numeric(19, 4)"
                Case TypeCode.Double : Return "float"
                Case TypeCode.Single : Return "real"
            End Select
            If column.DataType Is GetType(Guid) Then Return "uniqueidentifier"
            Return "image"
        End Function

        Private Function TableExists(ByVal tableName As String) As Boolean
            For Each row As DataRow In _conn.GetSchema("Tables").Rows
                If String.Equals(CStr(row("TABLE_NAME")), tableName, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
            Return False
        End Function

        Private Function Command(ByVal sql As String, ByVal ParamArray values() As Object) As DbCommand
            Dim cmd As DbCommand = _conn.CreateCommand()
            cmd.CommandText = sql
            cmd.Transaction = _tx
            For i As Integer = 0 To values.Length - 1
                Dim p As DbParameter = cmd.CreateParameter()
                p.ParameterName = "@p" & i
                p.Value = values(i)
                cmd.Parameters.Add(p)
            Next
            Return cmd
        End Function

        Private Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
            Using cmd As DbCommand = Command(sql, values)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Private Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
            Using cmd As DbCommand = Command(sql, values)
                Return cmd.ExecuteScalar()
            End Using
        End Function
    End Class

End Namespace
