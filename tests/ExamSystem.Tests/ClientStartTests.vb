Imports System.Windows.Forms
Imports ExamSystem.client

Public Class ClientStartTests
    <Fact>
    Public Sub MainWindowOpensAsMdiContainer()
        Using Main As New 主界面
            Main.Show()
            Application.DoEvents()
            Assert.True(Main.Visible)
            Assert.True(Main.IsMdiContainer)
        End Using
    End Sub
End Class
