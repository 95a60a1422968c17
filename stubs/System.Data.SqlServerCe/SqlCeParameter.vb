' Stands in for System.Data.SqlServerCe.SqlCeParameter and SqlCeParameterCollection (SQL Server
' Compact 3.5): name, SqlDbType, value and the source column a data adapter fills it from; the
' command hands them on to SQLite when it runs.
Public NotInheritable Class SqlCeParameter
    Inherits DbParameter

    Private _sqlDbType As SqlDbType = SqlDbType.NVarChar
    Private _dbType As DbType = DbType.String
    Friend TypeGiven As Boolean

    Public Sub New()
    End Sub

    Public Sub New(ByVal parameterName As String, ByVal value As Object)
        Me.ParameterName = parameterName
        Me.Value = value
    End Sub

    Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType)
        Me.ParameterName = parameterName
        Me.SqlDbType = dbType
    End Sub

    Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer)
        Me.New(parameterName, dbType)
        Me.Size = size
    End Sub

    Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal sourceColumn As String)
        Me.New(parameterName, dbType, size)
        Me.SourceColumn = sourceColumn
    End Sub

    ''' <summary>The constructor the typed DataSet generator writes for its TableAdapters.</summary>
    Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
        Me.New(parameterName, dbType, size, sourceColumn)
        Me.Direction = direction
        Me.IsNullable = isNullable
        Me.Precision = precision
        Me.Scale = scale
        Me.SourceVersion = sourceVersion
        Me.Value = value
    End Sub

    Public Property SqlDbType As SqlDbType
        Get
            Return _sqlDbType
        End Get
        Set(ByVal value As SqlDbType)
            _sqlDbType = value
            TypeGiven = True
            Select Case value
                Case SqlDbType.BigInt : _dbType = DbType.Int64
                Case SqlDbType.Int : _dbType = DbType.Int32
                Case SqlDbType.SmallInt : _dbType = DbType.Int16
                Case SqlDbType.TinyInt : _dbType = DbType.Byte
                Case SqlDbType.Bit : _dbType = DbType.Boolean
                Case SqlDbType.Float : _dbType = DbType.Double
                Case SqlDbType.Real : _dbType = DbType.Single
                Case SqlDbType.Decimal, SqlDbType.Money, SqlDbType.SmallMoney : _dbType = DbType.Decimal
                Case SqlDbType.DateTime, SqlDbType.SmallDateTime : _dbType = DbType.DateTime
                Case SqlDbType.Image, SqlDbType.VarBinary, SqlDbType.Binary, SqlDbType.Timestamp : _dbType = DbType.Binary
                Case SqlDbType.UniqueIdentifier : _dbType = DbType.Guid
                Case Else : _dbType = DbType.String
            End Select
        End Set
    End Property

    Public Overrides Property DbType As DbType
        Get
            Return _dbType
        End Get
        Set(ByVal value As DbType)
            _dbType = value
            TypeGiven = True
        End Set
    End Property

    Public Overrides Sub ResetDbType()
        _sqlDbType = SqlDbType.NVarChar
        _dbType = DbType.String
        TypeGiven = False
    End Sub

    Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
    Public Overrides Property IsNullable As Boolean
    Public Overrides Property ParameterName As String = ""
    Public Overrides Property Size As Integer
    Public Overrides Property SourceColumn As String = ""
    Public Overrides Property SourceColumnNullMapping As Boolean
    Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
    Public Overrides Property Value As Object
End Class

Public NotInheritable Class SqlCeParameterCollection
    Inherits DbParameterCollection

    Private ReadOnly _items As New List(Of SqlCeParameter)

    Public Overloads Function Add(ByVal value As SqlCeParameter) As SqlCeParameter
        _items.Add(value)
        Return value
    End Function

    Public Overloads Function Add(ByVal parameterName As String, ByVal sqlDbType As SqlDbType) As SqlCeParameter
        Return Add(New SqlCeParameter(parameterName, sqlDbType))
    End Function

    Public Overloads Function Add(ByVal parameterName As String, ByVal sqlDbType As SqlDbType, ByVal size As Integer) As SqlCeParameter
        Return Add(New SqlCeParameter(parameterName, sqlDbType, size))
    End Function

    Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As SqlCeParameter
        Return Add(New SqlCeParameter(parameterName, value))
    End Function

    Default Public Shadows Property Item(ByVal parameterName As String) As SqlCeParameter
        Get
            Return CType(GetParameter(parameterName), SqlCeParameter)
        End Get
        Set(ByVal value As SqlCeParameter)
            SetParameter(parameterName, value)
        End Set
    End Property

    Default Public Shadows Property Item(ByVal index As Integer) As SqlCeParameter
        Get
            Return _items(index)
        End Get
        Set(ByVal value As SqlCeParameter)
            _items(index) = value
        End Set
    End Property

    Public Overloads Overrides Function Add(ByVal value As Object) As Integer
        _items.Add(CType(value, SqlCeParameter))
        Return _items.Count - 1
    End Function

    Public Overrides Sub AddRange(ByVal values As Array)
        For Each value As Object In values
            Add(value)
        Next
    End Sub

    Public Overrides Sub Clear()
        _items.Clear()
    End Sub

    Public Overrides Function Contains(ByVal value As Object) As Boolean
        Return _items.Contains(TryCast(value, SqlCeParameter))
    End Function

    Public Overrides Function Contains(ByVal value As String) As Boolean
        Return IndexOf(value) >= 0
    End Function

    Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
        CType(_items, ICollection).CopyTo(array, index)
    End Sub

    Public Overrides ReadOnly Property Count As Integer
        Get
            Return _items.Count
        End Get
    End Property

    Public Overrides Function GetEnumerator() As IEnumerator
        Return _items.GetEnumerator()
    End Function

    Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
        Return _items(index)
    End Function

    Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
        Dim index As Integer = IndexOf(parameterName)
        If index < 0 Then Throw New IndexOutOfRangeException("No parameter named " & parameterName & ".")
        Return _items(index)
    End Function

    Public Overrides Function IndexOf(ByVal value As Object) As Integer
        Return _items.IndexOf(TryCast(value, SqlCeParameter))
    End Function

    Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
        Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
        _items.Insert(index, CType(value, SqlCeParameter))
    End Sub

    Public Overrides Sub Remove(ByVal value As Object)
        _items.Remove(CType(value, SqlCeParameter))
    End Sub

    Public Overrides Sub RemoveAt(ByVal index As Integer)
        _items.RemoveAt(index)
    End Sub

    Public Overrides Sub RemoveAt(ByVal parameterName As String)
        _items.RemoveAt(IndexOf(parameterName))
    End Sub

    Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
        _items(index) = CType(value, SqlCeParameter)
    End Sub

    Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
        _items(IndexOf(parameterName)) = CType(value, SqlCeParameter)
    End Sub

    Public Overrides ReadOnly Property SyncRoot As Object
        Get
            Return CType(_items, ICollection).SyncRoot
        End Get
    End Property
End Class
