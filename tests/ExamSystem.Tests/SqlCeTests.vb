Imports System.Data.SqlServerCe
Imports ExamSystem.Dataset

''' <summary>
''' The local database through ExamSystem.Dataset.ExamSystemInDeDataDataset, set up as the forms set
''' it (SqlRemoteCommand = Nothing, the stored connection string form), over the SQL Server Compact
''' stand-in. Each test gets a new database file.
''' </summary>
Public Class SqlCeTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "sqlce" & Guid.NewGuid().ToString("N"))
    Private ReadOnly conn As String

    Public Sub New()
        Directory.CreateDirectory(dir)
        ' As 设置数据库地址 stores it: a backslash before the file name and SQL Server Compact keys.
        conn = "Data Source=" & dir & "\ExamSystem.sdf;Persist Security Info=True;Max Database Size=2047"
        Call New SqlCeEngine("Data Source =" & dir & "\ExamSystem.sdf").CreateDatabase()
        For Each ddl As String In {
            "CREATE TABLE [用户试题库c1] ([OneselfID] nvarchar(50) NOT NULL, [试题分类OneselfID] nvarchar(50), [标题] nvarchar(500), [试题内容] image, [分数] float, [是否免费] nvarchar(50), [知识点OneselfID] nvarchar(2000), [添加日期] datetime, CONSTRAINT [PK_用户试题库c1] PRIMARY KEY ([OneselfID]))",
            "CREATE TABLE [用户试题参考答案] ([OneselfID] nvarchar(50) NOT NULL, [试题OneselfID] nvarchar(50), [参考答案] nvarchar(2000), [得分] float, CONSTRAINT [PK_用户试题参考答案] PRIMARY KEY ([OneselfID]))",
            "CREATE TABLE [用户试题分类] ([OneselfID] nvarchar(50) NOT NULL PRIMARY KEY, [状态] nvarchar(50))",
            "CREATE TABLE [系统版本] ([OneselfID] nvarchar(50) NOT NULL PRIMARY KEY, [数据库版本] nvarchar(50), [日期] datetime)"}
            Run(ddl)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(dir, True)
    End Sub

    Private Function Local(ByVal sql As String, Optional ByVal table As String = "") As ExamSystemInDeDataDataset
        Dim data As New ExamSystemInDeDataDataset
        With data
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = sql
            .SqlConnStr = conn
            .SqlDaTaStr = table
            .FormName = "ExamSystem.Tests-->SqlCeTests"
        End With
        Return data
    End Function

    Private Sub Run(ByVal sql As String)
        Dim data = Local(sql)
        data.InUpSelectDelData()
        Assert.Equal("OK", data.OnSuccess)
    End Sub

    Private Function Scalar(ByVal sql As String) As Object
        Dim data = Local(sql)
        Dim value = data.ScalarQuery()
        Assert.Equal("OK", data.OnSuccess)
        Return value
    End Function

    <Fact>
    Public Sub InUpSelectDelData_InsertsUpdatesAndDeletesAQuestion()
        ' 添加试题's INSERT: a checkbox's Boolean into an NVarChar column, the packed document as Image.
        Dim ins = Local("INSERT INTO [用户试题库c1]([OneselfID],[试题分类OneselfID],[标题],[试题内容],[分数],[是否免费],[知识点OneselfID],[添加日期]) VALUES (@OneselfID,@试题分类OneselfID,@标题,@试题内容,@分数,@是否免费,@知识点OneselfID,@添加日期)", "用户试题库c1")
        With ins.SqlLocalCommand
            .Parameters.Add("@OneselfID", SqlDbType.NVarChar, 50)
            .Parameters.Add("@试题分类OneselfID", SqlDbType.NVarChar, 50)
            .Parameters.Add("@标题", SqlDbType.NVarChar, 50)
            .Parameters.Add("@试题内容", SqlDbType.Image)
            .Parameters.Add("@分数", SqlDbType.Float)
            .Parameters.Add("@是否免费", SqlDbType.NVarChar, 50)
            .Parameters.Add("@知识点OneselfID", SqlDbType.NVarChar, 2000)
            .Parameters.Add("@添加日期", SqlDbType.DateTime)
            .Parameters.Item("@OneselfID").Value = "Q1"
            .Parameters.Item("@试题分类OneselfID").Value = "CX10011"
            .Parameters.Item("@标题").Value = "一元一次方程"
            .Parameters.Item("@试题内容").Value = New Byte() {82, 97, 114, 0, 255}
            .Parameters.Item("@分数").Value = 2.5
            .Parameters.Item("@是否免费").Value = True
            .Parameters.Item("@知识点OneselfID").Value = "K1"
            .Parameters("@添加日期").Value = New Date(2024, 5, 6, 7, 8, 9)
        End With
        ins.InUpSelectDelData()
        Assert.Equal("OK", ins.OnSuccess)
        Assert.Equal(New Byte() {82, 97, 114, 0, 255}, Scalar("SELECT [试题内容] FROM [用户试题库c1] WHERE [OneselfID]='Q1'"))
        Assert.Equal("True", Scalar("SELECT [是否免费] FROM [用户试题库c1] WHERE [OneselfID]='Q1'"))

        ' 知识点互相关联's UPDATE joins strings with +.
        Dim upd = Local("UPDATE  [用户试题库c1] SET [知识点OneselfID] = [知识点OneselfID]+'%'+@试题OneselfID  WHERE [OneselfID]=@OneselfID", "用户试题库c1")
        upd.SqlLocalCommand.Parameters.Add("@试题OneselfID", SqlDbType.NVarChar, 50)
        upd.SqlLocalCommand.Parameters.Item("@试题OneselfID").Value = "Q7"
        upd.SqlLocalCommand.Parameters.Add("@OneselfID", SqlDbType.NVarChar, 50)
        upd.SqlLocalCommand.Parameters.Item("@OneselfID").Value = "Q1"
        upd.InUpSelectDelData()
        Assert.Equal("OK", upd.OnSuccess)
        Assert.Equal("K1%Q7", Scalar("SELECT [知识点OneselfID] FROM [用户试题库c1] WHERE [OneselfID]='Q1'"))

        ' 知识点管理's DELETE names the table without brackets.
        Dim del = Local("DELETE FROM " & "用户试题库c1" & " WHERE OneselfID=@OneselfID", "用户试题库c1")
        del.SqlLocalCommand.Parameters.Add("@OneselfID", SqlDbType.NVarChar, 50)
        del.SqlLocalCommand.Parameters.Item("@OneselfID").Value = "Q1"
        del.InUpSelectDelData()
        Assert.Equal("OK", del.OnSuccess)
        Assert.True(Scalar("SELECT count(*) FROM [用户试题库c1]") = 0)
    End Sub

    <Fact>
    Public Sub ScalarQuery_CountsTheActiveCategoryAs应用Does()
        Run("INSERT INTO [用户试题分类] ([OneselfID],[状态]) VALUES ('CX10011','有效')")
        Run("INSERT INTO [用户试题分类] ([OneselfID],[状态]) VALUES ('CX10021','无效')")
        Assert.True(Scalar("SELECT count(*)  FROM [用户试题分类] where OneselfID ='CX10011' and 状态 ='有效'") = 1)
        Assert.True(Scalar("SELECT count(*)  FROM [用户试题分类] where OneselfID ='CX10021' and 状态 ='有效'") = 0)
    End Sub

    <Fact>
    Public Sub RetrunDataSet_ThenUpdateDataSet_SavesTheEditedAnswers()
        Run("INSERT INTO [用户试题参考答案] ([OneselfID],[试题OneselfID],[参考答案],[得分]) VALUES ('A1','Q1','x=1',1)")
        Run("INSERT INTO [用户试题参考答案] ([OneselfID],[试题OneselfID],[参考答案],[得分]) VALUES ('A2','Q1','x=2',1)")
        Run("INSERT INTO [用户试题参考答案] ([OneselfID],[试题OneselfID],[参考答案],[得分]) VALUES ('B1','Q2','y=1',1)")
        ' 添加试题 loads a question's answers with the @试题OneselfID parameter ...
        Dim sql = "SELECT [OneselfID],[试题OneselfID],[参考答案],[得分] FROM  [用户试题参考答案] where [试题OneselfID]=@试题OneselfID"
        Dim load = Local(sql, "用户试题参考答案")
        load.SqlLocalCommand.Parameters.Add("@试题OneselfID", SqlDbType.NVarChar, 50)
        load.SqlLocalCommand.Parameters.Item("@试题OneselfID").Value = "Q1"
        Dim ds As System.Data.DataSet = load.RetrunDataSet()
        Assert.Equal("OK", load.OnSuccess)
        Dim table = ds.Tables("用户试题参考答案")
        Assert.Equal(2, table.Rows.Count)

        ' ... and SaveDateSet writes the grid's edits back through the same SELECT.
        table.Rows.Find("A1")("参考答案") = "x=-1"
        table.Rows.Find("A2").Delete()
        table.Rows.Add("A3", "Q1", "x=3", 0.5)
        Dim save = Local(sql, "用户试题参考答案")
        save.SqlLocalCommand.Parameters.Add("@试题OneselfID", SqlDbType.NVarChar, 50)
        save.SqlLocalCommand.Parameters.Item("@试题OneselfID").Value = "Q1"
        save.UpdateDataSet(ds)
        Assert.Equal("OK", save.OnSuccess)

        Assert.Equal("x=-1", Scalar("SELECT [参考答案] FROM [用户试题参考答案] WHERE [OneselfID]='A1'"))
        Assert.True(Scalar("SELECT count(*) FROM [用户试题参考答案] WHERE [OneselfID]='A2'") = 0)
        Assert.Equal(0.5, Scalar("SELECT [得分] FROM [用户试题参考答案] WHERE [OneselfID]='A3'"))
        Assert.Equal("y=1", Scalar("SELECT [参考答案] FROM [用户试题参考答案] WHERE [OneselfID]='B1'"))
    End Sub

    <Fact>
    Public Sub RetrunDataSet_Top1_ReturnsOnlyTheNewestVersion()
        Run("INSERT INTO [系统版本] ([OneselfID],[数据库版本],[日期]) VALUES ('V1','1.0','2020-01-01 00:00:00')")
        Run("INSERT INTO [系统版本] ([OneselfID],[数据库版本],[日期]) VALUES ('V3','3.0','2022-01-01 00:00:00')")
        Run("INSERT INTO [系统版本] ([OneselfID],[数据库版本],[日期]) VALUES ('V2','2.0','2021-01-01 00:00:00')")
        ' The client's database upgrade reads the newest row this way (首页).
        Dim data = Local("SELECT TOP (1) * FROM  系统版本 order by 日期 DESC", "系统版本")
        Dim ds = data.RetrunDataSet()
        Assert.Equal("OK", data.OnSuccess)
        Assert.Equal(1, ds.Tables("系统版本").Rows.Count)
        Assert.Equal("3.0", ds.Tables("系统版本").Rows(0).Item("数据库版本"))
    End Sub

    <Fact>
    Public Sub RetunTables_ListsTheDatabaseTables()
        Dim tables = New ExamSystemInDeDataDataset().RetunTables(conn)
        Dim expected = {"系统版本", "用户试题参考答案", "用户试题分类", "用户试题库c1"}
        Assert.Equal(expected.OrderBy(Function(t) t), tables.OrderBy(Function(t) t))
    End Sub

    <Fact>
    Public Sub InUpSelectDelData_FailingStatement_ReportsAndLogsTheError()
        Dim formName = "ExamSystem.Tests-->" & Guid.NewGuid().ToString("N")
        Dim data = Local("INSERT INTO [用户试题库c9] ([OneselfID]) VALUES (@OneselfID)")
        data.FormName = formName
        data.SqlLocalCommand.Parameters.Add("@OneselfID", SqlDbType.NVarChar, 50)
        data.SqlLocalCommand.Parameters.Item("@OneselfID").Value = "Q1"
        data.InUpSelectDelData()
        Assert.NotEqual("OK", data.OnSuccess)
        Assert.Contains("用户试题库c9", data.OnSuccess)
        Dim log = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ExamSystemError.txt"))
        Assert.Contains(formName, log)
    End Sub
End Class
