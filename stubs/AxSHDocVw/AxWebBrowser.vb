' Stand-in for AxSHDocVw.AxWebBrowser, the WinForms wrapper of Internet Explorer's WebBrowser ActiveX
' (this machine has no IE), as a plain renderer: Navigate/Navigate2 record the target and show a local
' file's text in a TextBox; a local file is opened as a Word document (as IE hosts Word for a .doc),
' which NavigateComplete2 hands on through pDisp's Document; then ReadyState is complete.
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms

Namespace AxSHDocVw

    Public Class AxWebBrowser
        Inherits Control
        Implements ISupportInitialize

        Public Event NavigateComplete2(ByVal sender As Object, ByVal e As DWebBrowserEvents2_NavigateComplete2Event)

        ''' <summary>The designer's saved ActiveX state; kept, nothing in it is needed to render.</summary>
        Public Property OcxState As AxHost.State
        ''' <summary>The target of the last Navigate/Navigate2.</summary>
        Public ReadOnly Property LocationURL As String
        Public ReadOnly Property ReadyState As SHDocVw.tagREADYSTATE = SHDocVw.tagREADYSTATE.READYSTATE_UNINITIALIZED
        ''' <summary>The shown document: a Word document for a local file, Nothing for any other page.</summary>
        Public ReadOnly Property Document As Object

        ''' <summary>The browser's automation object, which is the browser itself (IE's IWebBrowser2).</summary>
        Public ReadOnly Property Application As Object
            Get
                Return Me
            End Get
        End Property

        Public Sub Navigate(ByVal URL As String)
            _LocationURL = URL
            _ReadyState = SHDocVw.tagREADYSTATE.READYSTATE_LOADING
            Dim View As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}
            If File.Exists(URL) Then
                View.Text = File.ReadAllText(URL)
                _Document = New ShownDocument(URL, View)
            Else
                _Document = Nothing
            End If
            Controls.Clear()
            Controls.Add(View)
            RaiseEvent NavigateComplete2(Me, New DWebBrowserEvents2_NavigateComplete2Event(Application))
            _ReadyState = SHDocVw.tagREADYSTATE.READYSTATE_COMPLETE
        End Sub

        Public Sub Navigate2(ByVal URL As String)
            Navigate(URL)
        End Sub

        Public Sub ExecWB(ByVal cmdID As SHDocVw.OLECMDID, ByVal cmdexecopt As SHDocVw.OLECMDEXECOPT)
            If cmdID = SHDocVw.OLECMDID.OLECMDID_SAVE AndAlso Document IsNot Nothing Then
                CType(Document, Microsoft.Office.Interop.Word.Document).Save()
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class DWebBrowserEvents2_NavigateComplete2Event
        ''' <summary>The browser (frame) that navigated.</summary>
        Public pDisp As Object

        Public Sub New(ByVal pDisp As Object)
            Me.pDisp = pDisp
        End Sub
    End Class

    ''' <summary>A local file shown in the browser as a Word document: Save writes the edited text back
    ''' to the file; an unchanged document is left as it is, as Word does.</summary>
    Friend Class ShownDocument
        Inherits Microsoft.Office.Interop.Word.Document

        Private ReadOnly FileName As String
        Private ReadOnly View As TextBox
        Private SavedText As String

        Public Sub New(ByVal FileName As String, ByVal View As TextBox)
            Me.FileName = FileName
            Me.View = View
            SavedText = View.Text
        End Sub

        Public Overrides Sub Save()
            If View.Text <> SavedText Then
                File.WriteAllText(FileName, View.Text)
                SavedText = View.Text
            End If
        End Sub
    End Class

End Namespace
