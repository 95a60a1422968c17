''' <summary>
''' Empty class with no members; callers can only create an instance.
''' </summary>
Public Class ExamSystemMail

End Class
