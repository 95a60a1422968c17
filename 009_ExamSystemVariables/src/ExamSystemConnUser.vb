''' <summary>
''' 当前登录用户及本机连接设置，由窗体之间传递
''' </summary>
Public Class ExamSystemConnUser
    Public 用户表 As DataTable
    Public 用户购买模块表 As DataTable
    Public OneselfID As String
    Public 用户名 As String
    Public 姓名 As String
    Public 当前日期 As Date = Now
    Public LoginsvcUri As String
    Public LocalConnectionString As String
    Public DatabasePath As String
    Public TempPath As String
    Public OfficeFileTemplate As String
    Public OfficeFileTemp As String
    Public RarTemp As String
    Public HtmlTemp As String
    Public OfficeFileDATemp As String
    Public RarDaTemp As String
    Public HtmlDaTemp As String
    Public RarZsdTemp As String
    Public OfficeFileZsdTemp As String
    Public HtmlZsdTemp As String
    Private Credential As Net.ICredentials = Net.CredentialCache.DefaultCredentials

    '访问数据服务的凭据
    Public Property meNetworkCredential() As Net.ICredentials
        Get
            Return Credential
        End Get
        Set(ByVal value As Net.ICredentials)
            Credential = value
        End Set
    End Property
End Class

''' <summary>
''' 登录后的用户表，供应用窗体读取
''' </summary>
Public Class ConnstrUserStr
    Public Shared 用户表 As DataTable
End Class
