Imports System.Windows.Forms
Imports ExamSystem.Encryption
Imports ExamSystem.Function

' The forms, message boxes, registry and server processes of the tests are shared by the whole process: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class SharedHelpersTests
    <Fact>
    Public Sub MD5GivesLowerCaseHexAndItsMiddleSixteen()
        Assert.Equal("e10adc3949ba59abbe56e057f20f883e", ExamSystemMD5.MD5("123456", 32))
        Assert.Equal("49ba59abbe56e057", ExamSystemMD5.MD5("123456", 16))
    End Sub

    <Fact>
    Public Sub ServerConnectionStringRoundTrips()
        Dim Conn As String = "Data Source=服务器;User ID=sa"
        Dim Encrypted As String = ExamSystemServerConn.returnEConnStr(Conn)
        Assert.NotEqual(Conn, Encrypted)
        Assert.Equal(Conn, ExamSystemServerConn.returnConnStr(Encrypted))
    End Sub

    <Fact>
    Public Sub GetIPGivesThisHostsIPv4Address()
        Dim Address As System.Net.IPAddress = System.Net.IPAddress.Parse(ExamSystemRetrunHardware.GetIP)
        Assert.Equal(System.Net.Sockets.AddressFamily.InterNetwork, Address.AddressFamily)
        Assert.Contains(Address, System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName).AddressList)
    End Sub

    <Fact>
    Public Sub StringConversions()
        Assert.Equal("一百二十三", ExamSystemStr.GetDigitalToCapital(123).Replace("零", ""))
        Assert.Equal({"一百零五", "一百", "一十万零一百"}, {105, 100, 100100}.Select(Function(n) ExamSystemStr.GetDigitalToCapital(n)))
        Assert.NotEqual(ExamSystemStr.ReturnRandomString(), ExamSystemStr.ReturnRandomString())
        Assert.Equal("20240101", ExamSystemStr.RemoveChar("2024ab01cd01", "abcdefghigklmnopqrstuvwxyz"))
        Assert.Equal("ab", ExamSystemStr.RemoveOtherChar("a中b"))
        Dim Pieces As String() = ExamSystemStr.ReturnArray(",a,b,", ",")
        Assert.Equal("a", Pieces(0))
        Assert.Equal("b", Pieces(1))
        Assert.Null(Pieces(2))
        Assert.Equal("D", ExamSystemStr.StringTools("ABCDEF", "C", "E"))
    End Sub

    <Fact>
    Public Sub SaveTxtAppendsTheErrorRecord()
        Dim LogFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ExamSystemErrorTest.txt")
        File.Delete(LogFile)
        ExamSystemFileOperation.SaveTxt("ExamSystemErrorTest.txt", "测试错误", "测试窗体")
        Dim Text As String = File.ReadAllText(LogFile)
        Assert.Contains("出错窗体: 测试窗体", Text)
        Assert.Contains("出错信息: 测试错误", Text)
    End Sub

    <Fact>
    Public Sub GeneratedIdentityCodeIsValid()
        Dim Code As String() = New ExamSystemGetName().Getcode(True)
        Assert.Equal(18, Code(0).Length)
        Assert.StartsWith(Code(1), Code(0))
        Assert.Equal(1, CInt(Code(0).Substring(16, 1)) Mod 2)
        Assert.Equal("zs", ExamSystemGetName.GetPinYin("张三"))
    End Sub
End Class
