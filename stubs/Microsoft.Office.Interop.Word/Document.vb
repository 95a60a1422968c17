' Stand-in for Microsoft.Office.Interop.Word.Document, Word's document (Word is a host program this
' machine lacks), as 003 uses it: created with New, and Save() on the document the browser shows.
' The document a browser shows (stubs/AxSHDocVw) is one of these and saves its edited text to its file.
Public Class Document

    ''' <summary>Writes the document to its file. A new document has neither text nor a file yet, so there is nothing to write.</summary>
    Public Overridable Sub Save()
    End Sub

End Class
