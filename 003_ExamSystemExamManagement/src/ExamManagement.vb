''' <summary>
''' Declares an empty class that holds no fields, methods or event handlers of its own.
''' </summary>
Public Class 公式录入

End Class
