''' <summary>
''' Replaces the client connection-string application setting with the value passed in.
''' </summary>
Public Class SetCliConnString
    Public Shared Sub Connstring(ByVal connstring As String)
        My.Settings.ClientExamSystemConnectionString = connstring
    End Sub
End Class
