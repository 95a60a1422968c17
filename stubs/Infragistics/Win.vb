' Stand-in for Infragistics.Win (shared part of the Infragistics WinForms controls): appearances,
' value lists, the enums the designers set, and the namespaces Layout and AppStyling.
Imports System.Text.RegularExpressions

Namespace Infragistics.Win

    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum UIElementBorderStyle
        Solid
        Dotted
    End Enum

    Public Enum ToolTipImage
        [Default]
        None
    End Enum

    Public Enum GradientStyle
        Horizontal
        Vertical
        Elevated
        VerticalBump
        Elliptical
    End Enum

    Public Enum GradientAlignment
        Element
    End Enum

    Public Enum TextTrimming
        EllipsisCharacter
    End Enum

    Public Enum HeaderStyle
        WindowsXPCommand
        XPThemed
    End Enum

    Public Enum DropDownStyle
        DropDown
        DropDownList
    End Enum

    ' Look of an element; the stand-in controls keep these values without drawing them.
    Public Class Appearance
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackGradientAlignment As GradientAlignment
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderColor As Color
        Public ReadOnly Property FontData As New FontData
        Public Property ForeColor As Color
        Public Property Image As Object
        Public Property ImageBackground As Image
        Public Property TextHAlignAsString As String
        Public Property TextTrimming As TextTrimming
        Public Property TextVAlignAsString As String
    End Class

    Public Class FontData
        Public Property BoldAsString As String
        Public Property ItalicAsString As String
        Public Property Name As String
        Public Property SizeInPoints As Single
        Public Property StrikeoutAsString As String
        Public Property UnderlineAsString As String
    End Class

    Public Class AppearancesCollection
        Private ReadOnly items As New Dictionary(Of String, Appearance)(StringComparer.OrdinalIgnoreCase)

        Public Function Add(key As String) As Appearance
            items(key) = New Appearance
            Return items(key)
        End Function

        Default Public ReadOnly Property Item(key As String) As Appearance
            Get
                Return items(key)
            End Get
        End Property
    End Class

    ' One entry of a value list: DataValue is the value, DisplayText what is shown.
    Public Class ValueListItem
        Public Property DataValue As Object
        Public Property DisplayText As String
        Public Property CheckState As CheckState

        Public Overrides Function ToString() As String
            Return DisplayText
        End Function
    End Class

    Public Class ValueListItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of ValueListItem)
        Friend Added As Action(Of ValueListItem)

        Public Sub AddRange(values As ValueListItem())
            For Each v In values
                Add(v)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As ValueListItem)
            MyBase.InsertItem(index, item)
            If Added IsNot Nothing Then Added(item)
        End Sub
    End Class

    ' The items of an option set and which of them is selected.
    Public Class ValueList
        Friend ReadOnly Items As New ValueListItemsCollection
        Friend SelectedChanged As Action
        Private index As Integer = -1

        Public Property SelectedIndex As Integer
            Get
                Return index
            End Get
            Set(value As Integer)
                If index = value Then Return
                index = value
                If SelectedChanged IsNot Nothing Then SelectedChanged()
            End Set
        End Property

        Public ReadOnly Property SelectedItem As ValueListItem
            Get
                Return If(index >= 0 AndAlso index < Items.Count, Items(index), Nothing)
            End Get
        End Property
    End Class

    Public Class UIElementEventArgs
        Inherits EventArgs
    End Class

    Friend Module OwnThread
        ' The program's worker threads write the controls (CheckForIllegalCrossThreadCalls off), which the
        ' real controls take; a WinForms control is written on the thread that made its window (its own,
        ' else its parent's), so a write from another thread is run there. The worker waits for it, as it
        ' reads the value back next, unless wait is off (a write no worker reads back). Mono drops a call
        ' whose window goes before it runs, so the wait ends with the window.
        Sub Write(control As Control, write As Action, Optional wait As Boolean = True)
            Dim owner = control
            Do Until owner Is Nothing OrElse owner.IsHandleCreated
                owner = owner.Parent
            Loop
            If owner Is Nothing OrElse Not owner.InvokeRequired Then
                write()
                Return
            End If
            Dim done = owner.BeginInvoke(write)
            If Not wait Then Return
            Do Until done.AsyncWaitHandle.WaitOne(100)
                If Not owner.IsHandleCreated Then Return
            Loop
            owner.EndInvoke(done)
        End Sub
    End Module

    Friend Module FormattedText
        ' Plain text of Infragistics formatted text (XML-like markup such as <span style="…">…</span>).
        Function Plain(markup As String) As String
            If markup Is Nothing Then Return ""
            Return Net.WebUtility.HtmlDecode(Regex.Replace(Regex.Replace(markup, "<br\s*/?>", vbCrLf, RegexOptions.IgnoreCase), "<[^>]*>", ""))
        End Function
    End Module

End Namespace

Namespace Infragistics.Win.Layout
    Public Enum DefaultableFlowLayoutAlignment
        Near
    End Enum
End Namespace

Namespace Infragistics.Win.AppStyling
    Public Class StyleManager
        ' Infragistics style libraries (.isl) change only the look, which the stand-in controls
        ' take from WinForms; the library is therefore not applied.
        Public Shared Sub Load(fileName As String)
        End Sub
    End Class
End Namespace
