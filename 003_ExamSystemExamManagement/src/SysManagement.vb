' Three button handlers turn the source text box's contents into the target text box, using the
' server connection helper's two string conversions, or close the window. The target box changes
' only when the source box holds text.
Imports ExamSystem.Function
Public Class 字符串加解密

    Private Sub UltraButton加密_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton加密.Click
        ' The length converts to a Boolean, so zero length skips the conversion and leaves the
        ' target text unchanged.
        If Me.UltraTextEditor源字符串.Text.Length Then
            Me.UltraTextEditor目标字符串.Text = CStr(ExamSystemServerConn.returnEConnStr(Me.UltraTextEditor源字符串.Text))
        End If
    End Sub

    Private Sub UltraButton解密_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton解密.Click
        If Me.UltraTextEditor源字符串.Text <> Nothing Then
            Me.UltraTextEditor目标字符串.Text = CStr(ExamSystemServerConn.returnConnStr(Me.UltraTextEditor源字符串.Text))
        End If
    End Sub

    Private Sub UltraButton退出_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton退出.Click
        Me.Close()
    End Sub
End Class
