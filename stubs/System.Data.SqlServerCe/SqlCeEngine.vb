' Stands in for System.Data.SqlServerCe.SqlCeEngine (SQL Server Compact 3.5): CreateDatabase makes
' the empty database file, here an SQLite one.
Public NotInheritable Class SqlCeEngine

    Private ReadOnly _connectionString As String

    Public Sub New(ByVal connectionString As String)
        _connectionString = connectionString
    End Sub

    ' Like SQL Server Compact it refuses to overwrite an existing file.
    Public Sub CreateDatabase()
        Dim file As String = SqlCeConnection.FilePath(_connectionString)
        If IO.File.Exists(file) Then Throw New IO.IOException("The database file already exists: " & file)
        SqliteConnection.CreateFile(file)
    End Sub
End Class
