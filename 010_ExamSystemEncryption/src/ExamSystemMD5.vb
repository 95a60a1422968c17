Public Class ExamSystemMD5
    ''' <summary>
    ''' 返回文本的MD5(小写十六进制)，32位或取其中间16位
    ''' </summary>
    Public Shared Function MD5(ByVal Str As String, ByVal Code As Integer) As String
        Dim Hash As Byte() = Security.Cryptography.MD5.Create().ComputeHash(Encoding.UTF8.GetBytes(If(Str, "")))
        Dim Result As String = BitConverter.ToString(Hash).Replace("-", "").ToLower()
        If Code = 16 Then Return Result.Substring(8, 16)
        Return Result
    End Function
End Class
