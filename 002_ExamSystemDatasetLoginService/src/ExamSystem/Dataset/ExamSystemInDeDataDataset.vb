' Wraps ADO.NET calls for two back ends, a SQL Server Compact database and a SQL Server, and each
' method except RetunTables and RetunColumnField picks one by checking whether SqlRemoteCommand is
' Nothing. A caller sets SqlConnStr, fills the chosen command's text and parameters, sets
' SqlDaTaStr when a DataSet is involved, then calls one method, which opens, uses and closes its
' own connection. OnSuccess receives "OK" or the exception text, and failures are also passed to
' SaveTxt with ExamSystemError.txt and FormName. Because both command properties start as new
' objects, the SQL Server path runs unless SqlRemoteCommand is set to Nothing first.
Imports ExamSystem.Dataset.LoginService
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Namespace Global.ExamSystem.Dataset
Public Class ExamSystemInDeDataDataset

    ''' <summary>
    ''' Names both the DataSet and its table in RetrunDataSet and UpdateDataSet, and is the table
    ''' whose columns RetunColumnField lists.
    ''' </summary>
    Public Property SqlDaTaStr As String
    Public Property SqlConnStr As String

    ''' <summary>
    ''' Set after each call, so read it straight away; ScalarQuery returns Nothing both on failure
    ''' and when the query yields no rows.
    ''' </summary>
    Public Property OnSuccess As String

    Public Property FormName As String

    ''' <summary>
    ''' Starts non-Nothing, which selects the SQL Server branch in the branching methods until a
    ''' caller assigns Nothing.
    ''' </summary>
    Public Property SqlRemoteCommand As New SqlCommand()

    Public Property SqlLocalCommand As New SqlCeCommand()

    ''' <summary>
    ''' 用于数据库添加 修改 删除操作
    ''' </summary>
    Sub InUpSelectDelData()
        ' Nothing here means the Compact path: SqlCeConnection plus SqlLocalCommand.
        If SqlRemoteCommand Is Nothing Then
           
            Dim conn As New SqlCeConnection(SqlConnStr)
            Try
                conn.Open()
                With SqlLocalCommand
                    .Connection = conn
                    .CommandType = CommandType.Text
                End With
                ' The affected-row count is discarded; only OnSuccess reports the outcome.
                SqlLocalCommand.ExecuteNonQuery()
                Me.OnSuccess = "OK"
            Catch ex As Exception
                Me.OnSuccess = ex.ToString()
                ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", Me.OnSuccess, Me.FormName)
            Finally
                conn.Close()
                ' The command held by the property is disposed after every call, so a caller
                ' running another statement must be aware the object has been disposed.
                unloadThis(SqlLocalCommand)
                unloadThis(conn)
            End Try

        Else
            Dim conn As New SqlConnection(SqlConnStr)
            Try
                conn.Open()
                With SqlRemoteCommand
                    .Connection = conn
                    .CommandType = CommandType.Text
                End With
                SqlRemoteCommand.ExecuteNonQuery()
                Me.OnSuccess = "OK"
            Catch ex As Exception
                Me.OnSuccess = ex.ToString()
                ' Only this branch also shows the full exception in a message box before logging.
                MsgBox(ex.ToString)
                ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", Me.OnSuccess, Me.FormName)
            Finally
                conn.Close()
                unloadThis(SqlRemoteCommand)
                unloadThis(conn)
            End Try
        End If
    End Sub

    Function ScalarQuery() As Object
        ' Stays Nothing if the failure happens before ExecuteScalar returns, which is what the
        ' Catch branches return.
        Dim conturnName As Object = Nothing
        If SqlRemoteCommand Is Nothing Then

            Dim conn As New SqlCeConnection(SqlConnStr)

            Try
                conn.Open()
                With SqlLocalCommand
                    .Connection = conn
                    .CommandType = CommandType.Text
                End With
                conturnName = SqlLocalCommand.ExecuteScalar()
                Me.OnSuccess = "OK"
                ' The Finally block runs before the value reaches the caller, so the connection is
                ' closed by then.
                Return conturnName
            Catch ex As Exception
                Me.OnSuccess = ex.ToString()
                ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", Me.OnSuccess, Me.FormName)
                Return conturnName
            Finally
                conn.Close()
                unloadThis(SqlLocalCommand)
                unloadThis(conn)
            End Try

        Else
            Dim conn As New SqlConnection(SqlConnStr)
            Try
                conn.Open()
                With SqlRemoteCommand
                    .Connection = conn
                    .CommandType = CommandType.Text
                End With
                conturnName = SqlRemoteCommand.ExecuteScalar()
                Me.OnSuccess = "OK"
                Return conturnName
            Catch ex As Exception
                Me.OnSuccess = ex.ToString()
                ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", Me.OnSuccess, Me.FormName)
                Return conturnName
            Finally
                conn.Close()
                unloadThis(SqlRemoteCommand)
                unloadThis(conn)
            End Try
        End If
    End Function

    Function RetrunDataSet() As System.Data.DataSet
        Dim conDataSet As New System.Data.DataSet()
        ' A failure before the new DataSet is made returns Nothing; a failure during FillSchema or
        ' Fill returns the partly built set.
        conDataSet = Nothing
        If SqlRemoteCommand Is Nothing Then
            Dim conn As New SqlCeConnection(SqlConnStr)
            ' The adapter runs SqlLocalCommand itself, so its parameters are sent too.
            SqlLocalCommand.Connection = conn
            Dim Adapter As SqlCeDataAdapter = New SqlCeDataAdapter(SqlLocalCommand)
            Try
                conn.Open()
                ' AddWithKey with FillSchema copies the primary key into the table, which the
                ' command builder in UpdateDataSet relies on to generate update and delete
                ' statements.
                Adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                conDataSet = New System.Data.DataSet(SqlDaTaStr)
                Adapter.FillSchema(conDataSet, SchemaType.Source, SqlDaTaStr)
                Adapter.Fill(conDataSet, SqlDaTaStr)
                OnSuccess = "OK"
                Return conDataSet
            Catch ex As Exception
                Me.OnSuccess = ex.ToString()
                ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", Me.OnSuccess, Me.FormName)
                Return conDataSet
            Finally
                conn.Close()
                unloadThis(conn)
                unloadThis(Adapter)
            End Try
        Else
            Dim conn As New SqlConnection(SqlConnStr)
            ' Built from CommandText only, so parameters on SqlRemoteCommand are not sent on this
            ' path.
            Dim Adapter As SqlDataAdapter = New SqlDataAdapter(SqlRemoteCommand.CommandText, conn)
            Try
                conn.Open()
                Adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                conDataSet = New System.Data.DataSet(SqlDaTaStr)
                Adapter.FillSchema(conDataSet, SchemaType.Source, SqlDaTaStr)
                Adapter.Fill(conDataSet, SqlDaTaStr)
                OnSuccess = "OK"
                Return conDataSet
            Catch ex As Exception
                Me.OnSuccess = ex.ToString()
                ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", Me.OnSuccess, Me.FormName)
                Return conDataSet
            Finally
                conn.Close()
                unloadThis(conn)
                unloadThis(Adapter)
            End Try
        End If
    End Function

    Sub UpdateDataSet(ByVal UPDateSet As System.Data.DataSet)
        Dim conDataSet As New System.Data.DataSet()
        If SqlRemoteCommand Is Nothing Then

            ' The caller's own DataSet is used, so AcceptChanges below resets the row states the
            ' caller sees.
            conDataSet = UPDateSet

            Dim conn As New SqlCeConnection(SqlConnStr)
            SqlLocalCommand.Connection = conn
            Dim Adapter As SqlCeDataAdapter = New SqlCeDataAdapter(SqlLocalCommand)
            Try
                conn.Open()
                Adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                ' Creating the builder attaches it to the adapter, which then derives insert,
                ' update and delete commands from the select; the variable itself is not read
                ' again.
                Dim commadBuilder As SqlCeCommandBuilder = New SqlCeCommandBuilder(Adapter)
                ' Only the table named SqlDaTaStr is saved, so it must match the name
                ' RetrunDataSet gave the table.
                Adapter.Update(conDataSet, SqlDaTaStr)
                conDataSet.AcceptChanges()
                OnSuccess = "OK"
            Catch ex As Exception
                Me.OnSuccess = ex.ToString()
                ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", Me.OnSuccess, Me.FormName)
            Finally
                conn.Close()
                unloadThis(conn)
                unloadThis(Adapter)
            End Try
        Else

            conDataSet = UPDateSet

            Dim conn As New SqlConnection(SqlConnStr)
            ' As in RetrunDataSet, the remote adapter gets only the text, so the builder works
            ' from that select alone.
            Dim Adapter As SqlDataAdapter = New SqlDataAdapter(SqlRemoteCommand.CommandText, conn)
           
            Try
                conn.Open()
                Adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                Dim commadBuilder As SqlCommandBuilder = New SqlCommandBuilder(Adapter)
                Adapter.Update(conDataSet, SqlDaTaStr)
                conDataSet.AcceptChanges()
                OnSuccess = "OK"
            Catch ex As Exception
                Me.OnSuccess = ex.ToString()
                ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", Me.OnSuccess, Me.FormName)
            Finally
                conn.Close()
                unloadThis(conn)
                unloadThis(Adapter)
            End Try
        End If
    End Sub

    Sub unloadThis(ByVal name As Object)
        If Not IsNothing(name) Then
            ' Dispose is late-bound on Object, so any argument must expose Dispose at run time.
            name.Dispose()
            ' Assigning Nothing clears only this ByVal copy; the caller's variable or property
            ' keeps its reference.
            name = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Uses its own connection string argument rather than SqlConnStr, and only the Compact
    ''' provider.
    ''' </summary>
    Function RetunTables(ByVal connection As String) As List(Of String)
        Dim list As New List(Of String)
        Dim conn As New SqlCeConnection(connection)
        Try
           
            ' A freshly created connection is Closed, so this branch runs on each call.
            If conn.State = ConnectionState.Closed Then
                conn.Open()
                Dim allTables As DataTable = conn.GetSchema("Tables")
                For Each row As DataRow In allTables.Rows
                    ' Takes the third column of each schema row as the table name.
                    list.Add(row(2).ToString)
                Next
                Me.OnSuccess = "OK"
            End If
        Catch ex As Exception
            Me.OnSuccess = ex.ToString()
            ExamSystem.Function.ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", Me.OnSuccess, Me.FormName)
        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try
        Return list
    End Function


    Function RetunColumnField() As Object
        Dim columns As New System.Data.DataSet()
        Dim conn As New SqlCeConnection(SqlConnStr)
        ' There is no Catch, so errors reach the caller; the Finally block still releases resources.
        Dim Adapter As New SqlCeDataAdapter("Select COLUMN_NAME AS Name FROM INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME=@tableName", conn)
        Try
            conn.Open()
            ' A Nothing table name is sent as an empty string, which matches no table and gives an
            ' empty result.
            Adapter.SelectCommand.Parameters.AddWithValue("@tableName", If(SqlDaTaStr, String.Empty))
            Adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
            columns = New System.Data.DataSet(SqlDaTaStr)
            Adapter.FillSchema(columns, SchemaType.Source, SqlDaTaStr)
            Adapter.Fill(columns, SqlDaTaStr)
        Finally
            conn.Close()
            unloadThis(Adapter)
            unloadThis(conn)
        End Try
        ' The DataSet comes back typed as Object; its table SqlDaTaStr holds one Name column per
        ' table column.
        Return columns
    End Function
End Class
End Namespace
