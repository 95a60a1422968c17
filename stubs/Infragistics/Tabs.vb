' Stand-in for Infragistics.Win.UltraWinTabControl and .UltraWinTabs: UltraTabControl built on
' TabControl, whose tabs (UltraTab with Key, Text, TabPage) can be hidden and shown again.

Namespace Infragistics.Win.UltraWinTabs

    Public Enum TabOrientation
        LeftTop
    End Enum

    Public Enum TextOrientation
        VerticalLeftFacing
    End Enum

End Namespace

Namespace Infragistics.Win.UltraWinTabControl

    Public Class UltraTabPageControl
        Inherits TabPage
    End Class

    Public Class UltraTabSharedControlsPage
        Inherits TabPage
    End Class

    Public Class UltraTab
        Friend Owner As UltraTabControl
        Private page As UltraTabPageControl, caption As String, shown As Boolean = True

        Public Property Key As String

        Public Property TabPage As UltraTabPageControl
            Get
                Return page
            End Get
            Set(value As UltraTabPageControl)
                page = value
                If page IsNot Nothing Then page.Text = caption
            End Set
        End Property

        Public Property Text As String
            Get
                Return caption
            End Get
            Set(value As String)
                caption = value
                If page IsNot Nothing Then page.Text = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return shown
            End Get
            Set(value As Boolean)
                shown = value
                If Owner IsNot Nothing Then Owner.ShowTabs()
            End Set
        End Property
    End Class

    Public Class UltraTabsCollection
        Private ReadOnly owner As UltraTabControl
        Friend ReadOnly List As New List(Of UltraTab)

        Friend Sub New(owner As UltraTabControl)
            Me.owner = owner
        End Sub

        Public Sub AddRange(tabs As UltraTab())
            For Each t In tabs
                t.Owner = owner
                List.Add(t)
            Next
            owner.ShowTabs()
        End Sub

        ' A tab by its Key (any case); a missing key throws.
        Default Public ReadOnly Property Item(key As String) As UltraTab
            Get
                Dim tab = List.Find(Function(t) String.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase))
                If tab Is Nothing Then Throw New ArgumentException("Key not found: " & key, "key")
                Return tab
            End Get
        End Property
    End Class

    ' The designer adds the page controls (and the shared page) as controls; the tab pages shown
    ' are then those of the visible tabs, in the order of Tabs.
    Public Class UltraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Sub New()
            Tabs = New UltraTabsCollection(Me)
        End Sub

        Public ReadOnly Property Tabs As UltraTabsCollection
        Public Property SharedControlsPage As UltraTabSharedControlsPage
        Public Property TabOrientation As UltraWinTabs.TabOrientation
        Public Property TextOrientation As UltraWinTabs.TextOrientation

        Friend Sub ShowTabs()
            Dim selected = SelectedTab
            TabPages.Clear()
            For Each t In Tabs.List
                If t.Visible AndAlso t.TabPage IsNot Nothing Then TabPages.Add(t.TabPage)
            Next
            If selected IsNot Nothing AndAlso TabPages.Contains(selected) Then SelectedTab = selected
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
