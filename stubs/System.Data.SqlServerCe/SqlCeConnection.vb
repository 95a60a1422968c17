' Stands in for System.Data.SqlServerCe.SqlCeConnection and SqlCeTransaction (SQL Server Compact
' 3.5): the .sdf file named by "Data Source" is opened as an SQLite database through Mono.Data.Sqlite.
Public NotInheritable Class SqlCeConnection
    Inherits DbConnection

    Private _connectionString As String = ""
    Friend Inner As SqliteConnection

    Public Sub New()
    End Sub

    Public Sub New(ByVal connectionString As String)
        _connectionString = connectionString
    End Sub

    Public Overrides Property ConnectionString As String
        Get
            Return _connectionString
        End Get
        Set(ByVal value As String)
            _connectionString = value
        End Set
    End Property

    ''' <summary>
    ''' The file named by Data Source. The keys only SQL Server Compact knows (Persist Security Info,
    ''' Max Database Size ...) are left out. On Linux the backslashes of a path become /, as MONO_IOMAP
    ''' does for the program's own file calls; like MONO_IOMAP, a path with a drive (d:\...) stays as it is.
    ''' </summary>
    Friend Shared Function FilePath(ByVal connectionString As String) As String
        For Each part As String In connectionString.Split(";"c)
            Dim pair() As String = part.Split(New Char() {"="c}, 2)
            If pair.Length = 2 AndAlso String.Equals(pair(0).Replace(" ", ""), "DataSource", StringComparison.OrdinalIgnoreCase) Then
                Dim file As String = pair(1).Trim().Trim(""""c)
                If IO.Path.DirectorySeparatorChar = "/"c AndAlso Not file Like "?:*" Then
                    file = file.Replace("\"c, "/"c)
                End If
                Return file
            End If
        Next
        Throw New ArgumentException("The connection string names no Data Source: " & connectionString)
    End Function

    ' Like SQL Server Compact, a missing database file is an error; SqlCeEngine creates it.
    Public Overrides Sub Open()
        If Inner Is Nothing Then Inner = New SqliteConnection("Data Source=" & FilePath(_connectionString) & ";FailIfMissing=True")
        Inner.Open()
    End Sub

    Public Overrides Sub Close()
        If Inner IsNot Nothing Then Inner.Close()
    End Sub

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            If Inner Is Nothing Then Return ConnectionState.Closed
            Return Inner.State
        End Get
    End Property

    Public Overrides ReadOnly Property Database As String
        Get
            Return ""
        End Get
    End Property

    Public Overrides ReadOnly Property DataSource As String
        Get
            Return FilePath(_connectionString)
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            Return Inner.ServerVersion
        End Get
    End Property

    Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
        Throw New NotSupportedException()
    End Sub

    ''' <summary>The "Tables" collection has the table name at column index 2 (TABLE_NAME).</summary>
    Public Overrides Function GetSchema(ByVal collectionName As String) As DataTable
        Return Inner.GetSchema(collectionName)
    End Function

    Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
        Return New SqlCeTransaction(Me, Inner.BeginTransaction())
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New SqlCeCommand("", Me)
    End Function

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Inner IsNot Nothing Then
            Inner.Dispose()
            Inner = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class

Public NotInheritable Class SqlCeTransaction
    Inherits DbTransaction

    Private ReadOnly _connection As SqlCeConnection
    Friend ReadOnly Inner As SqliteTransaction

    Friend Sub New(ByVal connection As SqlCeConnection, ByVal inner As SqliteTransaction)
        _connection = connection
        Me.Inner = inner
    End Sub

    Protected Overrides ReadOnly Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
    End Property

    Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
        Get
            Return Inner.IsolationLevel
        End Get
    End Property

    Public Overrides Sub Commit()
        Inner.Commit()
    End Sub

    Public Overrides Sub Rollback()
        Inner.Rollback()
    End Sub
End Class
