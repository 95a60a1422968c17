''' <summary>
''' Declares only the type; it holds no members or handlers.
''' </summary>
Public Class 本地登陆设置

End Class
