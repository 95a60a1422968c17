' Stand-in for Infragistics.Win.Misc: button, label, group box, panel, tiles and the flow layout
' manager, built on Button, Label, GroupBox, Panel and TableLayoutPanel.

Namespace Infragistics.Win.Misc

    Public Enum GroupBoxViewStyle
        Office2007
        Office2003
        Office2000
    End Enum

    Public Enum GroupBoxCaptionAlignment
        Near
    End Enum

    Public Class UltraButton
        Inherits Button

        Public Shadows Property Enabled As Boolean
            Get
                Return MyBase.Enabled
            End Get
            Set(value As Boolean)
                OwnThread.Write(Me, Sub() MyBase.Enabled = value, False)
            End Set
        End Property
    End Class

    Public Class UltraLabel
        Inherits Label

        Public Property Appearance As Appearance

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                OwnThread.Write(Me, Sub() MyBase.Text = value)
            End Set
        End Property
    End Class

    Public Class UltraGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Property Appearance As Appearance
        Public Property CaptionAlignment As GroupBoxCaptionAlignment
        Public Property ViewStyle As GroupBoxViewStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A Panel whose children go into ClientArea, a panel filling it.
    Public Class UltraPanel
        Inherits Panel

        Public ReadOnly Property ClientArea As New Panel With {.Dock = DockStyle.Fill}
        Public Property Appearance As Appearance

        Public Sub New()
            Controls.Add(ClientArea)
        End Sub
    End Class

    ' A tile: a GroupBox headed by Caption (also its Text) whose Control fills it.
    Public Class UltraTile
        Inherits GroupBox

        Private content As Control, position As Point

        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property Control As Control
            Get
                Return content
            End Get
            Set(value As Control)
                content = value
                If value IsNot Nothing Then value.Dock = DockStyle.Fill
            End Set
        End Property

        ' Column and row of the tile in its UltraTilePanel.
        Public Property PositionInNormalMode As Point
            Get
                Return position
            End Get
            Set(value As Point)
                position = value
                Dim panel = TryCast(Parent, TableLayoutPanel)
                If panel IsNot Nothing Then panel.SetCellPosition(Me, New TableLayoutPanelCellPosition(value.X, value.Y))
            End Set
        End Property
    End Class

    ' Tiles laid out in a grid of NormalModeDimensions columns and rows of equal size.
    Public Class UltraTilePanel
        Inherits TableLayoutPanel
        Implements ISupportInitialize

        Private dimensions As Size

        Public Sub New()
            Tiles = New TilesCollection(Me)
        End Sub

        Public ReadOnly Property Tiles As TilesCollection

        Public Property NormalModeDimensions As Size
            Get
                Return dimensions
            End Get
            Set(value As Size)
                dimensions = value
                ColumnCount = Math.Max(1, value.Width)
                RowCount = Math.Max(1, value.Height)
                ColumnStyles.Clear()
                RowStyles.Clear()
                For i = 1 To ColumnCount
                    ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F / ColumnCount))
                Next
                For i = 1 To RowCount
                    RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F / RowCount))
                Next
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TilesCollection
        Private ReadOnly panel As UltraTilePanel

        Friend Sub New(panel As UltraTilePanel)
            Me.panel = panel
        End Sub

        Public Sub Add(tile As UltraTile)
            tile.Dock = DockStyle.Fill
            panel.Controls.Add(tile, tile.PositionInNormalMode.X, tile.PositionInNormalMode.Y)
        End Sub

        ' A tile by its Name.
        Default Public ReadOnly Property Item(name As String) As UltraTile
            Get
                Return DirectCast(panel.Controls(name), UltraTile)
            End Get
        End Property
    End Class

    ' Places the children of ContainerControl left to right, wrapping at its right edge.
    Public Class UltraFlowLayoutManager
        Inherits Component
        Implements ISupportInitialize

        Private host As Control, arranging As Boolean

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property HorizontalAlignment As Layout.DefaultableFlowLayoutAlignment

        Public Property ContainerControl As Control
            Get
                Return host
            End Get
            Set(value As Control)
                If host IsNot Nothing Then RemoveHandler host.Layout, AddressOf Arrange
                host = value
                If host IsNot Nothing Then AddHandler host.Layout, AddressOf Arrange
            End Set
        End Property

        Private Sub Arrange(sender As Object, e As LayoutEventArgs)
            If arranging Then Return
            arranging = True
            Dim area = host.DisplayRectangle
            Dim x = area.Left, y = area.Top, lineHeight = 0
            For Each c As Control In host.Controls
                If x > area.Left AndAlso x + c.Margin.Horizontal + c.Width > area.Right Then
                    x = area.Left
                    y += lineHeight
                    lineHeight = 0
                End If
                c.Location = New Point(x + c.Margin.Left, y + c.Margin.Top)
                x += c.Margin.Horizontal + c.Width
                lineHeight = Math.Max(lineHeight, c.Margin.Vertical + c.Height)
            Next
            arranging = False
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
