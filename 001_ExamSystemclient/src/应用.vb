' Windows form whose Load handler opens a web page in its embedded browser control, then runs two
' setup routines in order.
Partial Class 应用
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form loads, before it is first displayed.
    ''' </summary>
    Private Sub 应用_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '======加载网页====================
        Me.AxWebBrowser最新信息.Navigate2("http://www.studyforum.example/index.php?m=bbs")
        '======设置权限====================
        Setauthority()
        '======加载附带的文件信息====================
        LoadPicture()
    End Sub

End Class
