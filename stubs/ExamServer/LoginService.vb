' Stands in for the WCF Data Service ServiceExamSystem.svc (008) hosted by IIS: serves the entity sets of
' ServiceExamSystemEntities from the store over OData V1/V2 Atom, as .NET 4's DataServiceContext speaks
' it — feeds with $filter/$orderby/$top/$skip, /$count, entries by key, POST, MERGE/PUT, DELETE.
' Rows travel as 008's entity objects.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Threading
Imports System.Xml
Imports System.Xml.Linq
Imports Mono.Data.Sqlite

' An answer other than success: HTTP status and the message of the OData error body.
Public Class ODataException
    Inherits Exception
    Public ReadOnly Status As Integer
    Public Sub New(ByVal status As Integer, ByVal message As String)
        MyBase.New(message)
        Me.Status = status
    End Sub
End Class

Public Class LoginService

    Private Const AtomNs As String = "http://www.w3.org/2005/Atom"
    Private Const DataNs As String = "http://schemas.microsoft.com/ado/2007/08/dataservices"
    Private Const MetaNs As String = "http://schemas.microsoft.com/ado/2007/08/dataservices/metadata"

    Private Shared ReadOnly EdmTypes As New Dictionary(Of Type, String) From {
        {GetType(Int32), "Edm.Int32"}, {GetType(Decimal), "Edm.Decimal"}, {GetType(Double), "Edm.Double"},
        {GetType(DateTime), "Edm.DateTime"}, {GetType(Boolean), "Edm.Boolean"}, {GetType(Byte()), "Edm.Binary"}}

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly baseUri As String
    Private ReadOnly conn As SqliteConnection

    Public Sub New(ByVal prefix As String, ByVal store As SqliteConnection)
        baseUri = If(prefix.EndsWith("/"), prefix, prefix & "/")
        conn = store
        listener.Prefixes.Add(baseUri)
    End Sub

    Public Sub Start()
        listener.Start()
        Dim worker As New Thread(AddressOf Serve)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Private Sub Serve()
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Answer(ctx.Request, ctx.Response)
            Catch ex As ODataException
                SendError(ctx.Response, ex.Status, ex.Message)
            Catch ex As Exception
                ' store refusals (a duplicate key, a NULL in a NOT NULL column) as the service reports them
                SendError(ctx.Response, 500, If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex).Message)
            End Try
        Loop
    End Sub

    Private Sub Answer(ByVal req As HttpListenerRequest, ByVal resp As HttpListenerResponse)
        Dim raw As String = req.RawUrl
        Dim q As Integer = raw.IndexOf("?"c)
        Dim path As String = Uri.UnescapeDataString(If(q < 0, raw, raw.Substring(0, q)))
        Dim options As New Dictionary(Of String, String)
        If q >= 0 Then
            For Each part As String In raw.Substring(q + 1).Split("&"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq > 0 Then options(Uri.UnescapeDataString(part.Substring(0, eq))) = Uri.UnescapeDataString(part.Substring(eq + 1))
            Next
        End If
        Dim root As String = Uri.UnescapeDataString(New Uri(baseUri).AbsolutePath)
        path = If(path.Length >= root.Length, path.Substring(root.Length), "")
        Dim method As String = If(req.Headers("X-HTTP-Method"), req.HttpMethod)

        If path = "" AndAlso method = "GET" Then
            Send(resp, 200, "application/atomsvc+xml;charset=utf-8", Xml(AddressOf WriteServiceDocument, Nothing))
            Return
        End If

        ' <set>, <set>(<key>), <set>/$count
        Dim nameEnd As Integer = path.IndexOfAny(New Char() {"("c, "/"c})
        If nameEnd < 0 Then nameEnd = path.Length
        Dim es As EntitySetInfo = Nothing
        If Not ExamStore.Sets.TryGetValue(path.Substring(0, nameEnd), es) Then Throw NotFound(path.Substring(0, nameEnd))
        Dim keyWhere As String = Nothing
        Dim cmd As SqliteCommand = conn.CreateCommand()
        Dim rest As String = path.Substring(nameEnd)
        If rest.StartsWith("(") Then
            Dim reader As New UriReader(rest, 1)
            If reader.Symbol(")") Then
                rest = rest.Substring(reader.Start)
            Else
                keyWhere = KeyPredicate(reader, es, cmd)
                rest = rest.Substring(reader.Start)
            End If
        End If
        Dim counting As Boolean = (rest = "/$count")
        If rest <> "" AndAlso Not (counting AndAlso keyWhere Is Nothing AndAlso method = "GET") Then Throw NotFound(rest.TrimStart("/"c))

        Select Case method
            Case "GET"
                If keyWhere IsNot Nothing Then
                    Send(resp, 200, "application/atom+xml;charset=utf-8", Xml(AddressOf WriteEntry, New Object() {es, Load(es, keyWhere, cmd, path)}))
                    Return
                End If
                Dim where As String = If(options.ContainsKey("$filter"), " WHERE " & New FilterReader(options("$filter"), es, cmd).Translate(), "")
                If counting Then
                    cmd.CommandText = "SELECT COUNT(*) FROM " & ExamStore.Q(es.Name) & where
                    Send(resp, 200, "text/plain;charset=utf-8", Encoding.UTF8.GetBytes(Convert.ToInt64(cmd.ExecuteScalar()).ToString(CultureInfo.InvariantCulture)), "2.0;")
                    Return
                End If
                cmd.CommandText = SelectAll(es) & where & " ORDER BY " & OrderBy(If(options.ContainsKey("$orderby"), options("$orderby"), ""), es)
                If options.ContainsKey("$top") OrElse options.ContainsKey("$skip") Then
                    cmd.CommandText &= " LIMIT " & If(options.ContainsKey("$top"), CInt(options("$top")), -1) & " OFFSET " & If(options.ContainsKey("$skip"), CInt(options("$skip")), 0)
                End If
                Send(resp, 200, "application/atom+xml;charset=utf-8", Xml(AddressOf WriteFeed, New Object() {es, ReadAll(es, cmd)}))
            Case "POST"
                If keyWhere IsNot Nothing Then Throw New ODataException(405, "POST is not allowed on an entry.")
                Dim entity As Object = Activator.CreateInstance(es.EntityType)
                ApplyEntry(req, es, entity, True)
                cmd.CommandText = "INSERT INTO " & ExamStore.Q(es.Name) & " (" & String.Join(", ", es.Members.Select(Function(p) es.Column(p))) & ") VALUES (" &
                    String.Join(", ", es.Members.Select(Function(p) Param(cmd, p.GetValue(entity, Nothing)))) & ")"
                cmd.ExecuteNonQuery()
                Dim lookup As SqliteCommand = conn.CreateCommand()
                Dim stored As Object = Load(es, KeyOf(es, entity, lookup), lookup, es.Name)
                resp.AddHeader("Location", New Uri(baseUri & KeyText(es, stored)).AbsoluteUri)
                Send(resp, 201, "application/atom+xml;charset=utf-8", Xml(AddressOf WriteEntry, New Object() {es, stored}))
            Case "MERGE", "PUT"
                If keyWhere Is Nothing Then Throw New ODataException(405, method & " is allowed on an entry only.")
                Dim entity As Object = Load(es, keyWhere, cmd, path)
                If method = "PUT" Then
                    Dim fresh As Object = Activator.CreateInstance(es.EntityType)
                    For Each k As PropertyInfo In es.Keys
                        k.SetValue(fresh, k.GetValue(entity, Nothing), Nothing)
                    Next
                    entity = fresh
                End If
                ApplyEntry(req, es, entity, False)
                Dim values As List(Of PropertyInfo) = es.Members.Except(es.Keys).ToList()
                If values.Count > 0 Then
                    cmd.CommandText = "UPDATE " & ExamStore.Q(es.Name) & " SET " &
                        String.Join(", ", values.Select(Function(p) es.Column(p) & " = " & Param(cmd, p.GetValue(entity, Nothing)))) & " WHERE " & keyWhere
                    cmd.ExecuteNonQuery()
                End If
                Send(resp, 204, Nothing, Nothing)
            Case "DELETE"
                If keyWhere Is Nothing Then Throw New ODataException(405, "DELETE is allowed on an entry only.")
                cmd.CommandText = "DELETE FROM " & ExamStore.Q(es.Name) & " WHERE " & keyWhere
                If cmd.ExecuteNonQuery() = 0 Then Throw NotFound(path)
                Send(resp, 204, Nothing, Nothing)
            Case Else
                Throw New ODataException(405, "Method " & method & " is not allowed.")
        End Select
    End Sub

    Private Shared Function NotFound(ByVal segment As String) As ODataException
        Return New ODataException(404, "Resource not found for the segment '" & segment & "'.")
    End Function

    ' (value) or (Name=value,Name=value) -> SQL condition on the key columns
    Private Shared Function KeyPredicate(ByVal reader As UriReader, ByVal es As EntitySetInfo, ByVal cmd As SqliteCommand) As String
        Dim values As New Dictionary(Of PropertyInfo, Object)
        If reader.Kind = "L"c AndAlso es.Keys.Count = 1 Then
            values(es.Keys(0)) = reader.Value
            reader.Move()
        Else
            Do
                If reader.Kind <> "I"c Then Throw New ODataException(400, "Bad key predicate.")
                Dim p As PropertyInfo = es.Member(reader.Text)
                reader.Move()
                If Not reader.Symbol("=") OrElse reader.Kind <> "L"c Then Throw New ODataException(400, "Bad key predicate.")
                values(p) = reader.Value
                reader.Move()
            Loop While reader.Symbol(",")
        End If
        If Not reader.Symbol(")") OrElse values.Count <> es.Keys.Count OrElse Not es.Keys.All(Function(k) values.ContainsKey(k)) Then Throw New ODataException(400, "Bad key predicate.")
        Return String.Join(" AND ", es.Keys.Select(Function(k) es.Column(k) & " = " & Param(cmd, Convert.ChangeType(values(k), ExamStore.ClrType(k), CultureInfo.InvariantCulture))))
    End Function

    Private Shared Function KeyOf(ByVal es As EntitySetInfo, ByVal entity As Object, ByVal cmd As SqliteCommand) As String
        Return String.Join(" AND ", es.Keys.Select(Function(k) es.Column(k) & " = " & Param(cmd, k.GetValue(entity, Nothing))))
    End Function

    Private Shared Function Param(ByVal cmd As SqliteCommand, ByVal value As Object) As String
        Dim name As String = "@p" & cmd.Parameters.Count
        cmd.Parameters.AddWithValue(name, If(value, DBNull.Value))
        Return name
    End Function

    Private Shared Function OrderBy(ByVal text As String, ByVal es As EntitySetInfo) As String
        Dim terms As New List(Of String)
        If text <> "" Then
            Dim reader As New UriReader(text, 0)
            Do
                If reader.Kind <> "I"c Then Throw New ODataException(400, "Bad $orderby.")
                Dim term As String = es.Column(es.Member(reader.Text))
                reader.Move()
                If reader.Word("desc") Then term &= " DESC" Else reader.Word("asc")
                terms.Add(term)
            Loop While reader.Symbol(",")
            If reader.Kind <> "E"c Then Throw New ODataException(400, "Bad $orderby.")
        End If
        terms.AddRange(es.Keys.Select(Function(k) es.Column(k)))
        Return String.Join(", ", terms)
    End Function

    Private Shared Function SelectAll(ByVal es As EntitySetInfo) As String
        Return "SELECT " & String.Join(", ", es.Members.Select(Function(p) es.Column(p))) & " FROM " & ExamStore.Q(es.Name)
    End Function

    ' rows of a SELECT of all members, each as a new object of 008's entity class
    Private Shared Function ReadAll(ByVal es As EntitySetInfo, ByVal cmd As SqliteCommand) As List(Of Object)
        Dim rows As New List(Of Object)
        Using r As SqliteDataReader = cmd.ExecuteReader()
            While r.Read()
                Dim entity As Object = Activator.CreateInstance(es.EntityType)
                For i As Integer = 0 To es.Members.Count - 1
                    es.Members(i).SetValue(entity, ExamStore.FromStore(r.GetValue(i), es.Members(i)), Nothing)
                Next
                rows.Add(entity)
            End While
        End Using
        Return rows
    End Function

    Private Shared Function Load(ByVal es As EntitySetInfo, ByVal keyWhere As String, ByVal cmd As SqliteCommand, ByVal segment As String) As Object
        cmd.CommandText = SelectAll(es) & " WHERE " & keyWhere
        Dim rows As List(Of Object) = ReadAll(es, cmd)
        If rows.Count = 0 Then Throw NotFound(segment)
        Return rows(0)
    End Function

    ' sets the members an Atom entry carries (m:properties) on the entity object; keys only on insert
    Private Shared Sub ApplyEntry(ByVal req As HttpListenerRequest, ByVal es As EntitySetInfo, ByVal entity As Object, ByVal withKeys As Boolean)
        Dim doc As XDocument = XDocument.Load(req.InputStream)
        Dim props As XElement = doc.Descendants(XName.Get("properties", MetaNs)).FirstOrDefault()
        If props Is Nothing Then Return
        For Each el As XElement In props.Elements()
            Dim p As PropertyInfo = es.Member(el.Name.LocalName)
            If Not withKeys AndAlso es.Keys.Contains(p) Then Continue For
            Dim value As Object = Nothing
            If CStr(el.Attribute(XName.Get("null", MetaNs))) <> "true" Then value = FromXml(el.Value, ExamStore.ClrType(p))
            Try
                p.SetValue(entity, value, Nothing)
            Catch ex As TargetInvocationException
                Throw New ODataException(400, p.Name & ": " & ex.InnerException.Message)
            End Try
        Next
    End Sub

    Private Shared Function FromXml(ByVal text As String, ByVal t As Type) As Object
        If t Is GetType(String) Then Return text
        If t Is GetType(Byte()) Then Return Convert.FromBase64String(text)
        If t Is GetType(DateTime) Then Return XmlConvert.ToDateTime(text, XmlDateTimeSerializationMode.RoundtripKind)
        If t Is GetType(Boolean) Then Return XmlConvert.ToBoolean(text)
        Return Convert.ChangeType(text, t, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function ToXml(ByVal value As Object) As String
        If TypeOf value Is Byte() Then Return Convert.ToBase64String(CType(value, Byte()))
        If TypeOf value Is DateTime Then Return XmlConvert.ToString(CDate(value), XmlDateTimeSerializationMode.RoundtripKind)
        If TypeOf value Is Boolean Then Return XmlConvert.ToString(CBool(value))
        If TypeOf value Is Double Then Return XmlConvert.ToString(CDbl(value))
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function

    ' <set>('key') / <set>(A='a',B=1): the entry's address as the client sends it back
    Private Shared Function KeyText(ByVal es As EntitySetInfo, ByVal entity As Object) As String
        Dim parts = es.Keys.Select(Function(k) If(es.Keys.Count = 1, "", k.Name & "=") & KeyLiteral(k.GetValue(entity, Nothing)))
        Return es.Name & "(" & String.Join(",", parts) & ")"
    End Function

    Private Shared Function KeyLiteral(ByVal value As Object) As String
        If TypeOf value Is String Then Return "'" & Uri.EscapeDataString(CStr(value).Replace("'", "''")) & "'"
        If TypeOf value Is DateTime Then Return "datetime'" & Uri.EscapeDataString(ToXml(value)) & "'"
        If TypeOf value Is Decimal Then Return ToXml(value) & "M"
        Return ToXml(value)
    End Function

    Private Function Xml(ByVal body As Action(Of XmlWriter, Object()), ByVal args As Object()) As Byte()
        Using ms As New MemoryStream()
            Using w As XmlWriter = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
                w.WriteStartDocument(True)
                body(w, args)
            End Using
            Return ms.ToArray()
        End Using
    End Function

    Private Sub WriteServiceDocument(ByVal w As XmlWriter, ByVal args As Object())
        w.WriteStartElement("service", "http://www.w3.org/2007/app")
        w.WriteAttributeString("xml", "base", Nothing, baseUri)
        w.WriteAttributeString("xmlns", "atom", Nothing, AtomNs)
        w.WriteStartElement("workspace", "http://www.w3.org/2007/app")
        w.WriteElementString("title", AtomNs, "Default")
        For Each name As String In ExamStore.Sets.Keys
            w.WriteStartElement("collection", "http://www.w3.org/2007/app")
            w.WriteAttributeString("href", name)
            w.WriteElementString("title", AtomNs, name)
            w.WriteEndElement()
        Next
        w.WriteEndElement()
        w.WriteEndElement()
    End Sub

    Private Sub WriteFeed(ByVal w As XmlWriter, ByVal args As Object())
        Dim es As EntitySetInfo = CType(args(0), EntitySetInfo)
        w.WriteStartElement("feed", AtomNs)
        WriteRootAttributes(w)
        w.WriteStartElement("title", AtomNs)
        w.WriteAttributeString("type", "text")
        w.WriteString(es.Name)
        w.WriteEndElement()
        w.WriteElementString("id", AtomNs, baseUri & es.Name)
        w.WriteElementString("updated", AtomNs, XmlConvert.ToString(DateTime.UtcNow, XmlDateTimeSerializationMode.Utc))
        WriteLink(w, "self", es.Name, es.Name)
        For Each entity As Object In CType(args(1), List(Of Object))
            WriteEntryBody(w, es, entity)
        Next
        w.WriteEndElement()
    End Sub

    Private Sub WriteEntry(ByVal w As XmlWriter, ByVal args As Object())
        WriteEntryBody(w, CType(args(0), EntitySetInfo), args(1), True)
    End Sub

    Private Sub WriteRootAttributes(ByVal w As XmlWriter)
        w.WriteAttributeString("xml", "base", Nothing, baseUri)
        w.WriteAttributeString("xmlns", "d", Nothing, DataNs)
        w.WriteAttributeString("xmlns", "m", Nothing, MetaNs)
    End Sub

    Private Shared Sub WriteLink(ByVal w As XmlWriter, ByVal rel As String, ByVal title As String, ByVal href As String)
        w.WriteStartElement("link", AtomNs)
        w.WriteAttributeString("rel", rel)
        w.WriteAttributeString("title", title)
        w.WriteAttributeString("href", href)
        w.WriteEndElement()
    End Sub

    Private Sub WriteEntryBody(ByVal w As XmlWriter, ByVal es As EntitySetInfo, ByVal entity As Object, Optional ByVal isRoot As Boolean = False)
        Dim key As String = KeyText(es, entity)
        w.WriteStartElement("entry", AtomNs)
        If isRoot Then WriteRootAttributes(w)
        w.WriteElementString("id", AtomNs, baseUri & key)
        w.WriteStartElement("title", AtomNs)
        w.WriteAttributeString("type", "text")
        w.WriteEndElement()
        w.WriteElementString("updated", AtomNs, XmlConvert.ToString(DateTime.UtcNow, XmlDateTimeSerializationMode.Utc))
        w.WriteStartElement("author", AtomNs)
        w.WriteElementString("name", AtomNs, "")
        w.WriteEndElement()
        WriteLink(w, "edit", es.Name, key)
        w.WriteStartElement("category", AtomNs)
        w.WriteAttributeString("term", "ExamSystemModel." & es.EntityType.Name)
        w.WriteAttributeString("scheme", "http://schemas.microsoft.com/ado/2007/08/dataservices/scheme")
        w.WriteEndElement()
        w.WriteStartElement("content", AtomNs)
        w.WriteAttributeString("type", "application/xml")
        w.WriteStartElement("properties", MetaNs)
        For Each p As PropertyInfo In es.Members
            Dim value As Object = p.GetValue(entity, Nothing)
            w.WriteStartElement(p.Name, DataNs)
            If EdmTypes.ContainsKey(ExamStore.ClrType(p)) Then w.WriteAttributeString("type", MetaNs, EdmTypes(ExamStore.ClrType(p)))
            If value Is Nothing Then w.WriteAttributeString("null", MetaNs, "true") Else w.WriteString(ToXml(value))
            w.WriteEndElement()
        Next
        w.WriteEndElement()
        w.WriteEndElement()
        w.WriteEndElement()
    End Sub

    Private Shared Sub Send(ByVal resp As HttpListenerResponse, ByVal status As Integer, ByVal contentType As String, ByVal body As Byte(), Optional ByVal version As String = "1.0;")
        resp.StatusCode = status
        resp.AddHeader("DataServiceVersion", version)
        If body IsNot Nothing Then
            resp.ContentType = contentType
            resp.ContentLength64 = body.Length
            resp.OutputStream.Write(body, 0, body.Length)
        End If
        resp.Close()
    End Sub

    Private Sub SendError(ByVal resp As HttpListenerResponse, ByVal status As Integer, ByVal message As String)
        Send(resp, status, "application/xml;charset=utf-8", Xml(Sub(w, args)
                                                                    w.WriteStartElement("error", MetaNs)
                                                                    w.WriteElementString("code", MetaNs, "")
                                                                    w.WriteStartElement("message", MetaNs)
                                                                    w.WriteAttributeString("xml", "lang", Nothing, "en-US")
                                                                    w.WriteString(message)
                                                                    w.WriteEndElement()
                                                                    w.WriteEndElement()
                                                                End Sub, Nothing))
    End Sub

End Class

' Reads the URI syntax of keys, $filter and $orderby: names, literals ('text', 1, 1L, 3M, 1.5d,
' datetime'…', guid'…', true, false, null) and single-character symbols.
Public Class UriReader
    Private ReadOnly s As String
    Public Position As Integer
    Public Start As Integer
    Public Kind As Char   ' I name, L literal, S symbol, E end
    Public Text As String
    Public Value As Object

    Public Sub New(ByVal text As String, ByVal position As Integer)
        s = text
        Me.Position = position
        Move()
    End Sub

    Public Sub Move()
        While Position < s.Length AndAlso s(Position) = " "c
            Position += 1
        End While
        Start = Position
        Value = Nothing
        If Position >= s.Length Then
            Kind = "E"c
            Text = ""
            Return
        End If
        Dim c As Char = s(Position)
        If c = "'"c Then
            Kind = "L"c
            Value = Quoted()
        ElseIf Char.IsDigit(c) OrElse (c = "-"c AndAlso Position + 1 < s.Length AndAlso Char.IsDigit(s(Position + 1))) Then
            Kind = "L"c
            Position += 1
            While Position < s.Length AndAlso (Char.IsDigit(s(Position)) OrElse s(Position) = "."c OrElse s(Position) = "E"c OrElse
                    ((s(Position) = "+"c OrElse s(Position) = "-"c) AndAlso s(Position - 1) = "E"c))
                Position += 1
            End While
            Dim number As String = s.Substring(Start, Position - Start)
            Dim suffix As Char = If(Position < s.Length, Char.ToUpperInvariant(s(Position)), " "c)
            If "MLDF".IndexOf(suffix) >= 0 Then Position += 1
            Select Case suffix
                Case "M"c : Value = Decimal.Parse(number, NumberStyles.Float, CultureInfo.InvariantCulture)
                Case "L"c : Value = Int64.Parse(number, CultureInfo.InvariantCulture)
                Case "D"c, "F"c : Value = Double.Parse(number, CultureInfo.InvariantCulture)
                Case Else
                    If number.IndexOfAny(New Char() {"."c, "E"c}) >= 0 Then
                        Value = Double.Parse(number, NumberStyles.Float, CultureInfo.InvariantCulture)
                    Else
                        Value = Int32.Parse(number, CultureInfo.InvariantCulture)
                    End If
            End Select
        ElseIf Char.IsLetter(c) OrElse c = "_"c Then
            While Position < s.Length AndAlso (Char.IsLetterOrDigit(s(Position)) OrElse s(Position) = "_"c)
                Position += 1
            End While
            Text = s.Substring(Start, Position - Start)
            Kind = "L"c
            If Position < s.Length AndAlso s(Position) = "'"c Then
                Dim body As String = Quoted()
                Select Case Text
                    Case "datetime" : Value = DateTime.Parse(body, CultureInfo.InvariantCulture, DateTimeStyles.RoundtripKind)
                    Case "guid" : Value = New Guid(body)
                    Case Else : Throw New ODataException(400, "Unrecognized literal " & Text & "'" & body & "'.")
                End Select
            ElseIf Text = "null" Then
                Value = DBNull.Value
            ElseIf Text = "true" OrElse Text = "false" Then
                Value = (Text = "true")
            Else
                Kind = "I"c
            End If
            Return
        Else
            Kind = "S"c
            Position += 1
        End If
        Text = s.Substring(Start, Position - Start)
    End Sub

    Private Function Quoted() As String
        Dim sb As New StringBuilder()
        Position += 1
        Do
            If Position >= s.Length Then Throw New ODataException(400, "Unterminated string literal in '" & s & "'.")
            If s(Position) = "'"c Then
                If Position + 1 < s.Length AndAlso s(Position + 1) = "'"c Then
                    sb.Append("'"c)
                    Position += 2
                Else
                    Position += 1
                    Return sb.ToString()
                End If
            Else
                sb.Append(s(Position))
                Position += 1
            End If
        Loop
    End Function

    Public Function Symbol(ByVal c As String) As Boolean
        If Kind <> "S"c OrElse Text <> c Then Return False
        Move()
        Return True
    End Function

    Public Function Word(ByVal w As String) As Boolean
        If Kind <> "I"c OrElse Text <> w Then Return False
        Move()
        Return True
    End Function
End Class

' $filter -> SQL condition: or, and, not, eq/ne/gt/ge/lt/le, parentheses, cast(…,'Edm.…'), members of
' the set and literals (as parameters of the command).
Public Class FilterReader
    Private Shared ReadOnly Operators As New Dictionary(Of String, String) From {
        {"eq", "="}, {"ne", "<>"}, {"gt", ">"}, {"ge", ">="}, {"lt", "<"}, {"le", "<="}}
    Private ReadOnly r As UriReader
    Private ReadOnly es As EntitySetInfo
    Private ReadOnly cmd As SqliteCommand
    Private ReadOnly text As String

    Public Sub New(ByVal text As String, ByVal es As EntitySetInfo, ByVal cmd As SqliteCommand)
        Me.text = text
        Me.es = es
        Me.cmd = cmd
        r = New UriReader(text, 0)
    End Sub

    Public Function Translate() As String
        Dim sql As String = OrExpr()
        If r.Kind <> "E"c Then Throw Bad()
        Return sql
    End Function

    Private Function Bad() As ODataException
        Return New ODataException(400, "Syntax error at position " & r.Start & " in '" & text & "'.")
    End Function

    Private Function OrExpr() As String
        Dim sql As String = AndExpr()
        While r.Word("or")
            sql = "(" & sql & " OR " & AndExpr() & ")"
        End While
        Return sql
    End Function

    Private Function AndExpr() As String
        Dim sql As String = NotExpr()
        While r.Word("and")
            sql = "(" & sql & " AND " & NotExpr() & ")"
        End While
        Return sql
    End Function

    Private Function NotExpr() As String
        If r.Word("not") Then Return "(NOT " & NotExpr() & ")"
        Dim left As String = Primary()
        If r.Kind <> "I"c OrElse Not Operators.ContainsKey(r.Text) Then Return left
        Dim op As String = r.Text
        r.Move()
        Dim right As String = Primary()
        If (op = "eq" OrElse op = "ne") AndAlso (left = "NULL" OrElse right = "NULL") Then
            Return "(" & If(left = "NULL", right, left) & If(op = "eq", " IS NULL)", " IS NOT NULL)")
        End If
        Return "(" & left & " " & Operators(op) & " " & right & ")"
    End Function

    Private Function Primary() As String
        If r.Symbol("(") Then
            Dim inner As String = OrExpr()
            If Not r.Symbol(")") Then Throw Bad()
            Return inner
        End If
        If r.Kind = "L"c Then
            Dim value As Object = r.Value
            r.Move()
            If value Is DBNull.Value Then Return "NULL"
            Dim name As String = "@p" & cmd.Parameters.Count
            cmd.Parameters.AddWithValue(name, value)
            Return name
        End If
        If r.Kind <> "I"c Then Throw Bad()
        Dim member As String = r.Text
        r.Move()
        If Not r.Symbol("(") Then Return es.Column(es.Member(member))
        ' cast(expression, 'Edm.…') as the client writes VB comparisons: the value itself
        If member <> "cast" Then Throw New ODataException(400, "Unknown function '" & member & "'.")
        Dim sql As String = OrExpr()
        If Not r.Symbol(",") OrElse r.Kind <> "L"c Then Throw Bad()
        r.Move()
        If Not r.Symbol(")") Then Throw Bad()
        Return sql
    End Function
End Class
