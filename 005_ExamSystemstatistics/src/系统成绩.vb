' A form that, on button click, asks the remote data service for the user records whose 推广代码
' equals the current OneselfID and whose 用户性质 is "自动用户", then shows them in a grid. The Load
' handler must run first, since it builds the service context the query uses.
Imports ExamSystem.Variables
Imports ExamSystem.Dataset
Imports ExamSystem.Encryption
Imports ExamSystem.Function
Imports System.Linq
Imports System.Data.Services.Client
Imports System.Threading
Imports Infragistics.Win.UltraWinGrid
Public Class 系统成绩
    Public ConnstrUserStr As New ExamSystemConnUser
    Dim ServicContext As Dataset.LoginService.ServiceExamSystemEntities
    Dim crakdata As New Dataset.ExamSystemInDeDataDataset
    Dim 用户表BindingSource As New BindingSource

    Dim 校名OneselfID As String
    Dim ExamSystemThread As Thread

    Private Sub 系统成绩_Load(sender As Object, e As EventArgs) Handles Me.Load
        Control.CheckForIllegalCrossThreadCalls = False
        ' The context and its credentials are set only here, so a query run before Load would use
        ' Nothing.
        ServicContext = New Dataset.LoginService.ServiceExamSystemEntities(New Uri(ConnstrUserStr.LoginsvcUri))
        ServicContext.Credentials = ConnstrUserStr.meNetworkCredential()
    End Sub

    Private Sub Get查询用户表()
        Try
            Dim querya = From o In ServicContext.用户表
                     Where o.推广代码 = ConnstrUserStr.OneselfID And o.用户性质 = "自动用户"
                     Select o
            用户表BindingSource.DataSource = New DataServiceCollection(Of Dataset.LoginService.用户表)(querya)
            UltraGrid随机用户.DataSource = 用户表BindingSource
        Catch ex As Exception
            ' Any failure is logged, tagged with the form title and method name, before the user
            ' sees a network error.
            Call ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text & "Get查询用户表")
            MsgBox("网络错误!!")
        End Try
    End Sub

    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click
        Get查询用户表()
    End Sub
End Class
