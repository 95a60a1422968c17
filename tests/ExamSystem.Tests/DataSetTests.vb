Imports System.Data.SqlServerCe
Imports ExamSystem.DataUpdate
Imports ExamSystem.DataUpdate.ExamSystemDataSetTableAdapters

''' <summary>
''' 007's typed ExamSystemDataSet and its TableAdapters against a local database made from the
''' shipped Examsystem.sql, run batch by batch as 设置数据库地址 runs it, over the SQL Server Compact
''' stand-in. The adapters take their connection from SetCliConnString, as 设置数据库地址 sets it.
''' </summary>
Public Class DataSetTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "dataset" & Guid.NewGuid().ToString("N"))
    Private ReadOnly ds As New ExamSystemDataSet

    Public Sub New()
        Directory.CreateDirectory(dir)
        Call New SqlCeEngine("Data Source =" & dir & "\ExamSystem.sdf").CreateDatabase()
        Dim root As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(root.FullName, "001_ExamSystemclient", "src", "Examsystem.sql"))
            root = root.Parent
        Loop
        Dim script As String = File.ReadAllText(Path.Combine(root.FullName, "001_ExamSystemclient", "src", "Examsystem.sql"))
        For Each batch As String In Replace(script, "GO", "& ").Split("&"c)
            If batch.Replace(" ", "").Length > 0 Then
                Using con As New SqlCeConnection("Data Source =" & dir & "\ExamSystem.sdf")
                    con.Open()
                    Call New SqlCeCommand(batch, con).ExecuteNonQuery()
                End Using
            End If
        Next
        SetCliConnString.Connstring("Data Source=" & dir & "\ExamSystem.sdf;Persist Security Info=True;Max Database Size=2047")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(dir, True)
    End Sub

    <Fact>
    Public Sub Schema_HoldsEveryDataSetTableAndTheQuestionColumnsTheFormsRead()
        Using con As New SqlCeConnection("Data Source=" & dir & "\ExamSystem.sdf")
            con.Open()
            For Each table As DataTable In ds.Tables
                Dim read As New DataTable
                Call New SqlCeDataAdapter("SELECT * FROM [" & table.TableName & "]", con).Fill(read)
                For Each column As DataColumn In table.Columns
                    Assert.True(read.Columns.Contains(column.ColumnName), table.TableName & "." & column.ColumnName)
                Next
            Next
            ' 004's 用户测试 and 003's 知识点关联 read these from every question table.
            Call New SqlCeCommand("SELECT [FatherID],[添加人FatherID],[知识点Father] FROM [用户试题库g1]", con).ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub TypedDataSet_RoundTripsThroughXmlSerializationAndClone()
        ds.个人收发信息.Add个人收发信息Row(Make(ds.个人收发信息, "M1", "U2", "收件"))
        Dim writer As New StringWriter
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(ExamSystemDataSet))
        serializer.Serialize(writer, ds)
        Dim back = CType(serializer.Deserialize(New StringReader(writer.ToString())), ExamSystemDataSet)
        Assert.Equal("收件", back.个人收发信息.FindByOneselfID("M1").标题)
        Assert.True(back.个人收发信息.FindByOneselfID("M1").Is内容Null())
        Dim copy = CType(back.Clone(), ExamSystemDataSet)
        Assert.Same(copy.Tables("用户题型"), copy.用户题型)
    End Sub

    <Fact>
    Public Sub 用户分类_FillsByUserAndCategoryAndSavesDeletes()
        Dim adapter As New 用户分类TableAdapter
        ds.用户分类.Rows.Add("F1", "数学", "复习重点", "", "U1")
        ds.用户分类.Rows.Add("F2", "来信", "个人信息分类", "", "U1")
        ds.用户分类.Rows.Add("F3", "语文", "复习重点", "", "U2")
        adapter.Update(ds.Tables("用户分类"))
        adapter.FillBy用户OneselfID类别(ds.用户分类, "U1", "复习重点")
        Assert.Equal({"F1"}, ds.用户分类.Select(Function(r) r.OneselfID).ToArray())
        adapter.FillBy用户OneselfID(ds.用户分类, "U1")
        Assert.Equal(2, ds.用户分类.Count)
        ds.用户分类.FindByOneselfID("F2").Delete()
        adapter.Update(ds.Tables("用户分类"))
        Assert.Equal(1, adapter.FillBy用户OneselfID(ds.用户分类, "U1"))
    End Sub

    <Fact>
    Public Sub 用户复习重点_ScalarQueryCountsTheIdAndFillByUserReadsTheAddedRow()
        Dim adapter As New 用户复习重点TableAdapter
        Assert.True(adapter.ScalarQueryOneselfID("U1X") < 1)
        ' As 添加复习重点 adds it: values in column order, the date as formatted text.
        ds.Tables("用户复习重点").Rows.Add("U1X", "", "U1", "F1", "用户试题库c1", "一元方程", "Q1", "2024-05-06 07:08:09")
        adapter.Update(CType(ds.Tables("用户复习重点"), ExamSystemDataSet.用户复习重点DataTable))
        Assert.Equal(1, adapter.ScalarQueryOneselfID("U1X"))
        Assert.Equal(0, adapter.FillBy用户OneselfID(ds.用户复习重点, "U2"))
        adapter.FillBy用户OneselfID(ds.用户复习重点, "U1")
        Assert.Equal(New Date(2024, 5, 6, 7, 8, 9), ds.用户复习重点.FindByOneselfID("U1X").日期)
    End Sub

    <Fact>
    Public Sub 用户试卷_FillsByIdByCategoryAndTheTenNewestForTheHomePage()
        Dim adapter As New 用户试卷TableAdapter
        For i As Integer = 1 To 12
            Dim row = ds.用户试卷.New用户试卷Row()
            row.OneselfID = "P" & i
            row.分类OneselfID = If(i <= 3, "CX10011", "CX10021")
            row.试卷名称 = "试卷" & i
            row.日期 = New Date(2024, 1, i)
            ds.用户试卷.Add用户试卷Row(row)
        Next
        adapter.Update(ds.Tables("用户试卷"))
        Assert.Equal(3, adapter.FillBy分类OneselfID(ds.用户试卷, "CX10011"))
        adapter.FillByOneselfID(ds.用户试卷, "P5")
        Assert.Equal("试卷5", ds.用户试卷(0).试卷名称)
        adapter.FillBy首页(ds.用户试卷)
        Assert.Equal(10, ds.用户试卷.Count)
        Assert.Equal("P12", ds.用户试卷(0).OneselfID)
    End Sub

    <Fact>
    Public Sub 用户测试成绩And评测_FillByPaperRanksScoresAndHomePageTakesTheNewest()
        Using con As New SqlCeConnection("Data Source=" & dir & "\ExamSystem.sdf")
            con.Open()
            For i As Integer = 1 To 11
                Dim cmd As New SqlCeCommand("INSERT INTO [用户测试成绩] ([OneselfID],[用户试卷OneselfID],[分数],[日期]) VALUES (@id,@paper,@score,@date)", con)
                cmd.Parameters.AddWithValue("@id", "S" & i)
                cmd.Parameters.AddWithValue("@paper", If(i <= 3, "P1", "P2"))
                cmd.Parameters.AddWithValue("@score", CDec(i * 10 Mod 70))
                cmd.Parameters.AddWithValue("@date", New Date(2024, 2, i))
                cmd.ExecuteNonQuery()
            Next
            Call New SqlCeCommand("INSERT INTO [用户测试评测] ([OneselfID],[用户试卷OneselfID],[评测内容]) VALUES ('E1','P1','良好')", con).ExecuteNonQuery()
        End Using
        Dim scores As New 用户测试成绩TableAdapter
        scores.FillBy用户试卷OneselfID(ds.用户测试成绩, "P1")
        Assert.Equal({"S3", "S2", "S1"}, ds.用户测试成绩.Select(Function(r) r.OneselfID).ToArray())
        scores.FillBy最新成绩(ds.用户测试成绩)
        Assert.Equal(10, ds.用户测试成绩.Count)
        Assert.Equal("S11", ds.用户测试成绩(0).OneselfID)
        Call New 用户测试评测TableAdapter().FillBy用户试卷OneselfID(ds.用户测试评测, "P1")
        Assert.Equal("良好", ds.用户测试评测.FindByOneselfID("E1").评测内容)
    End Sub

    <Fact>
    Public Sub 个人收发信息_FillsReceivedAndSentMessages()
        Dim adapter As New 个人收发信息TableAdapter
        ds.个人收发信息.Add个人收发信息Row(Make(ds.个人收发信息, "M1", "U2", "给U1和U3"))
        ds.个人收发信息.FindByOneselfID("M1").用户接收OneselfID = "U1、U3"
        ds.个人收发信息.Add个人收发信息Row(Make(ds.个人收发信息, "M2", "U1", "U1发出"))
        ds.个人收发信息.Add个人收发信息Row(Make(ds.个人收发信息, "M3", "U2", "别人的"))
        adapter.Update(ds.Tables("个人收发信息"))
        adapter.FillBy用户接收OneselfID用户发送OneselfID(ds.个人收发信息, "%U1%", "U1")
        Assert.Equal({"M1", "M2"}, ds.个人收发信息.Select(Function(r) r.OneselfID).OrderBy(Function(s) s).ToArray())
    End Sub

    <Fact>
    Public Sub LookupAdapters_FillAndSaveEditsAsTheSetupFormsDo()
        ds.用户题型.Rows.Add("T1", "选择题")
        ds.用户试题难度.Rows.Add("D1", "容易")
        ds.用户试卷适用级别.Rows.Add("L1", "初中")
        ds.用户所试题属试卷名.Rows.Add("N1", "CX10011", "期中卷")
        ds.用户试题分类.Rows.Add("CX10011", "初一数学")
        Call New 用户题型TableAdapter().Update(ds.用户题型)
        Call New 用户试题难度TableAdapter().Update(ds.Tables("用户试题难度"))
        Call New 用户试卷适用级别TableAdapter().Update(ds.用户试卷适用级别)
        Call New 用户所试题属试卷名TableAdapter().Update(ds.用户所试题属试卷名)
        Call New 用户试题分类TableAdapter().Update(ds.Tables("用户试题分类"))
        ds.用户题型.FindByOneSelfID("T1").题型 = "填空题"
        Call New 用户题型TableAdapter().Update(ds.用户题型)
        Dim back As New ExamSystemDataSet
        Call New 用户题型TableAdapter().Fill(back.用户题型)
        Call New 用户试题难度TableAdapter().Fill(back.用户试题难度)
        Call New 用户试卷适用级别TableAdapter().Fill(back.用户试卷适用级别)
        Call New 用户所试题属试卷名TableAdapter().Fill(back.用户所试题属试卷名)
        Call New 用户试题分类TableAdapter().Fill(back.用户试题分类)
        Assert.Equal("填空题", back.用户题型.FindByOneSelfID("T1").题型)
        Assert.Equal("容易", back.用户试题难度.FindByOneselfID("D1").试题难度)
        Assert.Equal("初中", back.用户试卷适用级别.FindByoneselfID("L1").适用级别)
        Assert.Equal("期中卷", back.用户所试题属试卷名.FindByoneselfID("N1").所属试卷名)
        Assert.Equal("初一数学", back.用户试题分类.FindByOneselfID("CX10011").名称)
    End Sub

    Private Shared Function Make(ByVal table As ExamSystemDataSet.个人收发信息DataTable, ByVal id As String, ByVal sender As String, ByVal title As String) As ExamSystemDataSet.个人收发信息Row
        Dim row = table.New个人收发信息Row()
        row.OneselfID = id
        row.用户发送OneselfID = sender
        row.标题 = title
        row.日期 = New Date(2024, 3, 1)
        Return row
    End Function
End Class
