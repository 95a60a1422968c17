''' <summary>
''' Opens a bundled registry file through its Windows file association when the button is clicked.
''' </summary>
Public Class 注册office

    Private Sub UltraButton注册office_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton注册office.Click
        ' Shell does not wait for the launched program to finish.
        Shell("rundll32.exe   url.dll,FileProtocolHandler " & Application.StartupPath & "\RegeditOffice\AxWebBrowser.reg", AppWinStyle.MaximizedFocus)
    End Sub
End Class
