' Stands in for System.Data.SqlServerCe.SqlCeCommand (SQL Server Compact 3.5): each run hands the
' statement, rewritten where SQL Server Compact syntax differs, and its parameters on to a
' Mono.Data.Sqlite command on the connection's SQLite database.
Imports System.Text.RegularExpressions

Public NotInheritable Class SqlCeCommand
    Inherits DbCommand

    Private _commandText As String = ""
    Private _commandTimeout As Integer = 30
    Private _commandType As CommandType = CommandType.Text
    Private _updatedRowSource As UpdateRowSource = UpdateRowSource.None
    Private _designTimeVisible As Boolean = True
    Private ReadOnly _parameters As New SqlCeParameterCollection()
    Private _inner As SqliteCommand

    Public Sub New()
    End Sub

    Public Sub New(ByVal commandText As String)
        _commandText = commandText
    End Sub

    Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
        _commandText = commandText
        Me.Connection = connection
    End Sub

    Public Overrides Property CommandText As String
        Get
            Return _commandText
        End Get
        Set(ByVal value As String)
            _commandText = value
        End Set
    End Property

    Public Overrides Property CommandTimeout As Integer
        Get
            Return _commandTimeout
        End Get
        Set(ByVal value As Integer)
            _commandTimeout = value
        End Set
    End Property

    Public Overrides Property CommandType As CommandType
        Get
            Return _commandType
        End Get
        Set(ByVal value As CommandType)
            _commandType = value
        End Set
    End Property

    Public Shadows Property Connection As SqlCeConnection

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return Connection
        End Get
        Set(ByVal value As DbConnection)
            Connection = CType(value, SqlCeConnection)
        End Set
    End Property

    Public Shadows Property Transaction As SqlCeTransaction

    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return Transaction
        End Get
        Set(ByVal value As DbTransaction)
            Transaction = CType(value, SqlCeTransaction)
        End Set
    End Property

    Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    Public Overrides Property UpdatedRowSource As UpdateRowSource
        Get
            Return _updatedRowSource
        End Get
        Set(ByVal value As UpdateRowSource)
            _updatedRowSource = value
        End Set
    End Property

    Public Overrides Property DesignTimeVisible As Boolean
        Get
            Return _designTimeVisible
        End Get
        Set(ByVal value As Boolean)
            _designTimeVisible = value
        End Set
    End Property

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return New SqlCeParameter()
    End Function

    Public Overrides Sub Prepare()
    End Sub

    Public Overrides Sub Cancel()
        If _inner IsNot Nothing Then _inner.Cancel()
    End Sub

    Public Overrides Function ExecuteNonQuery() As Integer
        Return ToSqlite().ExecuteNonQuery()
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Return ToSqlite().ExecuteScalar()
    End Function

    Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
        Return ToSqlite().ExecuteReader(behavior)
    End Function

    ' A parameter whose SqlDbType was given is bound as that type (a Boolean given to an NVarChar
    ' parameter is stored as "True"); one without is bound by its value's own type.
    Private Function ToSqlite() As SqliteCommand
        If _inner IsNot Nothing Then _inner.Dispose()
        _inner = New SqliteCommand(SqlCeSyntax.ToSqlite(_commandText), Connection.Inner)
        _inner.CommandTimeout = _commandTimeout
        If Transaction IsNot Nothing Then _inner.Transaction = Transaction.Inner
        For Each p As SqlCeParameter In _parameters
            Dim inner As New SqliteParameter(p.ParameterName, p.Value)
            If p.TypeGiven Then inner.DbType = p.DbType
            _inner.Parameters.Add(inner)
        Next
        Return _inner
    End Function

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso _inner IsNot Nothing Then
            _inner.Dispose()
            _inner = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class

''' <summary>
''' The SQL Server Compact syntax the project's SQL uses that SQLite reads otherwise:
''' "SELECT TOP (n) …" becomes "SELECT … LIMIT n", and "+" joining a quoted string becomes "||".
''' Bracketed names, @name parameters and the column types (nvarchar(n), ntext, image, datetime,
''' int, float …) SQLite takes as they are.
''' </summary>
Friend Module SqlCeSyntax
    Private ReadOnly TopClause As New Regex("^(\s*SELECT\s+)TOP\s*\(?\s*(\d+)\s*\)?", RegexOptions.IgnoreCase)

    Friend Function ToSqlite(ByVal sql As String) As String
        ' Odd parts are the quoted strings, which are left alone.
        Dim parts() As String = Regex.Split(sql, "('(?:[^']|'')*')")
        For i As Integer = 0 To parts.Length - 1 Step 2
            If i > 0 Then parts(i) = Regex.Replace(parts(i), "^(\s*)\+", "$1||")
            If i < parts.Length - 1 Then parts(i) = Regex.Replace(parts(i), "\+(\s*)$", "||$1")
        Next
        sql = String.Concat(parts)
        Dim top As Match = TopClause.Match(sql)
        If top.Success Then sql = TopClause.Replace(sql, "$1") & " LIMIT " & top.Groups(2).Value
        Return sql
    End Function
End Module
