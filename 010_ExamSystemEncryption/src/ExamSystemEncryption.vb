Imports System.Security.Cryptography
Public Class ExamSystemEncryption
    ''' <summary>
    ''' DES加密，密钥为8个字符，返回Base64文本
    ''' </summary>
    Public Shared Function Encrypt(ByVal Text As String, ByVal Key As String) As String
        Dim Des As New DESCryptoServiceProvider
        Des.Key = Encoding.ASCII.GetBytes(Key)
        Des.IV = Des.Key
        Dim Input As Byte() = Encoding.UTF8.GetBytes(Text)
        Return Convert.ToBase64String(Des.CreateEncryptor().TransformFinalBlock(Input, 0, Input.Length))
    End Function

    ''' <summary>
    ''' DES解密Encrypt生成的文本
    ''' </summary>
    Public Shared Function Decrypt(ByVal Text As String, ByVal Key As String) As String
        Dim Des As New DESCryptoServiceProvider
        Des.Key = Encoding.ASCII.GetBytes(Key)
        Des.IV = Des.Key
        Dim Input As Byte() = Convert.FromBase64String(Text)
        Return Encoding.UTF8.GetString(Des.CreateDecryptor().TransformFinalBlock(Input, 0, Input.Length))
    End Function
End Class
