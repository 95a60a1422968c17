Imports ExamSystem.Encryption
Public Class ExamSystemServerConn
    Public Shared Function RetrunEncryptConn(ByVal Sqlconn As String) As String
        Dim tempkey As String
        ' The key comes from the processor ID, so text decrypts only where getCpu returns the same
        ' value.
        tempkey = ExamSystemMD5.MD5(ExamSystemRetrunHardware.getCpu, 32)
        Dim i As Integer
        i = CType(ExamSystemStr.Extractdigital(tempkey), Integer)
        Dim SecondKey As String
        ' The start is the hash's first digit: 3 takes characters 3 to 10, 0 the same as 1.
        SecondKey = Mid(tempkey, Math.Max(i, 1), 8)
        RetrunEncryptConn = ExamSystemEncryption.Encrypt(Sqlconn, SecondKey)
    End Function

    Public Shared Function RetrundecryptConn(ByVal Sqlconn As String) As String
        Dim tempkey As String
        tempkey = ExamSystemMD5.MD5(ExamSystemRetrunHardware.getCpu, 32)
        Dim i As Integer
        i = CType(ExamSystemStr.Extractdigital(tempkey), Integer)
        Dim SecondKey As String
        SecondKey = Mid(tempkey, Math.Max(i, 1), 8)
        RetrundecryptConn = ExamSystemEncryption.decrypt(Sqlconn, SecondKey)
    End Function

    Public Shared Function returnConnStr(ByVal ServerConnStr As String)
        ' Fixed key, not tied to the machine; it must match returnEConnStr.
        ServerConnStr = ExamSystemEncryption.decrypt(ServerConnStr, "ChangeMe")
        Return ServerConnStr
    End Function

    Public Shared Function returnEConnStr(ByVal ServerConnStr As String)
        ServerConnStr = ExamSystemEncryption.Encrypt(ServerConnStr, "ChangeMe")
        Return ServerConnStr
    End Function
End Class
