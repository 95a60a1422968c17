' Stands in for the server's SQL Server database: one SQLite file whose tables are 008's entity sets,
' read by reflection from ServiceExamSystemEntities (its ObjectSet properties and the
' EdmScalarProperty members of their entity classes).
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Globalization
Imports System.Reflection
Imports ExamSystem.LoginService
Imports Mono.Data.Sqlite

' One entity set: its name, 008's entity class, the scalar members (declaration order) and the key members.
Public Class EntitySetInfo
    Public Name As String
    Public EntityType As Type
    Public ReadOnly Members As New List(Of PropertyInfo)
    Public ReadOnly Keys As New List(Of PropertyInfo)

    ' EF names a member that would share its class's name <name>1 (数据库升级SQL1); the column keeps <name>.
    Public Function Column(ByVal p As PropertyInfo) As String
        Return ExamStore.Q(If(p.Name = EntityType.Name & "1", EntityType.Name, p.Name))
    End Function

    Public Function Member(ByVal name As String) As PropertyInfo
        Dim p As PropertyInfo = Members.Find(Function(m) m.Name = name)
        If p Is Nothing Then Throw New ODataException(400, "No property '" & name & "' exists in type 'ExamSystemModel." & EntityType.Name & "'.")
        Return p
    End Function
End Class

Public Class ExamStore

    Public Shared ReadOnly Sets As Dictionary(Of String, EntitySetInfo) = ReadModel()

    Private Shared ReadOnly SqlTypes As New Dictionary(Of Type, String) From {
        {GetType(String), "nvarchar COLLATE NOCASE"}, {GetType(Int32), "int"}, {GetType(Decimal), "decimal"},
        {GetType(Double), "float"}, {GetType(DateTime), "datetime"}, {GetType(Boolean), "bit"}, {GetType(Byte()), "varbinary"}}

    Private Shared Function ReadModel() As Dictionary(Of String, EntitySetInfo)
        Dim sets As New Dictionary(Of String, EntitySetInfo)
        For Each sp As PropertyInfo In GetType(ServiceExamSystemEntities).GetProperties()
            If sp.PropertyType.IsGenericType AndAlso sp.PropertyType.GetGenericTypeDefinition() Is GetType(ObjectSet(Of )) Then
                Dim es As New EntitySetInfo With {.Name = sp.Name, .EntityType = sp.PropertyType.GetGenericArguments()(0)}
                For Each p As PropertyInfo In es.EntityType.GetProperties().OrderBy(Function(m) m.MetadataToken)
                    Dim a = CType(Attribute.GetCustomAttribute(p, GetType(EdmScalarPropertyAttribute)), EdmScalarPropertyAttribute)
                    If a Is Nothing Then Continue For
                    es.Members.Add(p)
                    If a.EntityKeyProperty Then es.Keys.Add(p)
                Next
                sets.Add(es.Name, es)
            End If
        Next
        Return sets
    End Function

    ' Opens the store at path, creating the file and any missing table first. The caller owns the connection.
    Public Shared Function Open(ByVal path As String) As SqliteConnection
        Dim conn As New SqliteConnection("Data Source=" & path & ";Version=3;Default Timeout=30")
        conn.Open()
        For Each es As EntitySetInfo In Sets.Values
            Using cmd As SqliteCommand = conn.CreateCommand()
                If es.Name = "Systime" Then
                    ' Systime is the server's clock (one row, column Now), as 003's 取当前日期 reads it.
                    cmd.CommandText = "CREATE VIEW IF NOT EXISTS Systime AS SELECT datetime('now','localtime') AS Now"
                Else
                    cmd.CommandText = "CREATE TABLE IF NOT EXISTS " & Q(es.Name) & " (" &
                        String.Join(", ", es.Members.Select(Function(p) es.Column(p) & " " & SqlType(p))) &
                        ", PRIMARY KEY (" & String.Join(", ", es.Keys.Select(Function(p) es.Column(p))) & "))"
                End If
                cmd.ExecuteNonQuery()
            End Using
        Next
        Return conn
    End Function

    Private Shared Function SqlType(ByVal p As PropertyInfo) As String
        Dim a = CType(Attribute.GetCustomAttribute(p, GetType(EdmScalarPropertyAttribute)), EdmScalarPropertyAttribute)
        Return SqlTypes(ClrType(p)) & If(a.IsNullable, "", " NOT NULL")
    End Function

    Public Shared Function ClrType(ByVal p As PropertyInfo) As Type
        Return If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
    End Function

    Public Shared Function Q(ByVal name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    ' A store value as the member's type (Nothing for NULL).
    Public Shared Function FromStore(ByVal value As Object, ByVal p As PropertyInfo) As Object
        If value Is DBNull.Value OrElse value Is Nothing Then Return Nothing
        If ClrType(p) Is GetType(Byte()) Then Return value
        Return Convert.ChangeType(value, ClrType(p), CultureInfo.InvariantCulture)
    End Function

End Class
