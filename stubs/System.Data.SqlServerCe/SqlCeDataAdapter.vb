' Stands in for System.Data.SqlServerCe.SqlCeDataAdapter and SqlCeCommandBuilder (SQL Server
' Compact 3.5): ADO.NET's own DbDataAdapter and DbCommandBuilder do the work over SqlCeCommand.
Public NotInheritable Class SqlCeDataAdapter
    Inherits DbDataAdapter

    Public Event RowUpdating As EventHandler(Of RowUpdatingEventArgs)

    Public Sub New()
    End Sub

    Public Sub New(ByVal selectCommand As SqlCeCommand)
        Me.SelectCommand = selectCommand
    End Sub

    Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As SqlCeConnection)
        Me.SelectCommand = New SqlCeCommand(selectCommandText, selectConnection)
    End Sub

    Public Shadows Property SelectCommand As SqlCeCommand
        Get
            Return CType(MyBase.SelectCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.SelectCommand = value
        End Set
    End Property

    Public Shadows Property InsertCommand As SqlCeCommand
        Get
            Return CType(MyBase.InsertCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.InsertCommand = value
        End Set
    End Property

    Public Shadows Property UpdateCommand As SqlCeCommand
        Get
            Return CType(MyBase.UpdateCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.UpdateCommand = value
        End Set
    End Property

    Public Shadows Property DeleteCommand As SqlCeCommand
        Get
            Return CType(MyBase.DeleteCommand, SqlCeCommand)
        End Get
        Set(ByVal value As SqlCeCommand)
            MyBase.DeleteCommand = value
        End Set
    End Property

    Protected Overrides Sub OnRowUpdating(ByVal value As RowUpdatingEventArgs)
        RaiseEvent RowUpdating(Me, value)
    End Sub
End Class

''' <summary>
''' Attached to an adapter, it gives Update the INSERT, UPDATE and DELETE statements of the
''' adapter's single-table SELECT (which must return the table's primary key).
''' </summary>
Public NotInheritable Class SqlCeCommandBuilder
    Inherits DbCommandBuilder

    Public Sub New()
        QuotePrefix = "["
        QuoteSuffix = "]"
    End Sub

    Public Sub New(ByVal adapter As SqlCeDataAdapter)
        Me.New()
        DataAdapter = adapter
    End Sub

    ' A parameter's type comes from its value when the command runs.
    Protected Overrides Sub ApplyParameterInfo(ByVal parameter As DbParameter, ByVal row As DataRow, ByVal statementType As StatementType, ByVal whereClause As Boolean)
    End Sub

    Protected Overrides Function GetParameterName(ByVal parameterOrdinal As Integer) As String
        Return "@p" & parameterOrdinal
    End Function

    Protected Overrides Function GetParameterName(ByVal parameterName As String) As String
        Return "@" & parameterName
    End Function

    Protected Overrides Function GetParameterPlaceholder(ByVal parameterOrdinal As Integer) As String
        Return "@p" & parameterOrdinal
    End Function

    Protected Overrides Sub SetRowUpdatingHandler(ByVal adapter As DbDataAdapter)
        If adapter Is DataAdapter Then
            RemoveHandler CType(adapter, SqlCeDataAdapter).RowUpdating, AddressOf OnRowUpdating
        Else
            AddHandler CType(adapter, SqlCeDataAdapter).RowUpdating, AddressOf OnRowUpdating
        End If
    End Sub

    Private Sub OnRowUpdating(ByVal sender As Object, ByVal e As RowUpdatingEventArgs)
        RowUpdatingHandler(e)
    End Sub
End Class
