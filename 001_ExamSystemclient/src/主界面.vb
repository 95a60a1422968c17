''' <summary>
''' 主窗体：首页、应用及其打开的窗体都是它的MDI子窗体
''' </summary>
Public Class 主界面
    Inherits Form

    Public Sub New()
        Text = "考试系统"
        IsMdiContainer = True
        WindowState = FormWindowState.Maximized
        MainMenuStrip = New MenuStrip
        Controls.Add(MainMenuStrip)
    End Sub
End Class

Module Program
    Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New 主界面)
    End Sub
End Module
