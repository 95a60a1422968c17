' Stand-in for Infragistics.Win.UltraWinToolTip and .UltraMessageBox: tooltips shown by a WinForms
' ToolTip and message boxes shown by MessageBox, formatted text given as plain text.

Namespace Infragistics.Win.UltraWinToolTip

    Public Class UltraToolTipInfo
        Public Sub New(toolTipText As String, toolTipImage As ToolTipImage, toolTipTitle As String, enabled As DefaultableBoolean)
            Me.ToolTipText = toolTipText
            Me.ToolTipImage = toolTipImage
            Me.ToolTipTitle = toolTipTitle
        End Sub

        Public Property ToolTipText As String
        Public Property ToolTipTextFormatted As String
        Public Property ToolTipTitle As String
        Public Property ToolTipImage As ToolTipImage
    End Class

    Public Class UltraToolTipManager
        Inherits Component

        Private ReadOnly tip As ToolTip

        Public Sub New(container As IContainer)
            container.Add(Me)
            tip = New ToolTip(container)
        End Sub

        Public Property ContainingControl As Control
        Public Property ToolTipTitle As String

        ' The tip's title (else the manager's) above its text (the formatted text if given).
        Public Sub SetUltraToolTip(control As Control, info As UltraToolTipInfo)
            Dim text = If(String.IsNullOrEmpty(info.ToolTipTextFormatted), info.ToolTipText, FormattedText.Plain(info.ToolTipTextFormatted))
            Dim title = If(String.IsNullOrEmpty(info.ToolTipTitle), ToolTipTitle, info.ToolTipTitle)
            tip.SetToolTip(control, If(String.IsNullOrEmpty(title), text, title & vbCrLf & text))
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraMessageBox

    Public Class UltraMessageBoxInfo
        Public Property Buttons As MessageBoxButtons
        Public Property Caption As String
        Public ReadOnly Property FooterAppearance As New Appearance
        Public Property FooterFormatted As String
        Public Property Header As String
        Public Property Icon As MessageBoxIcon
        Public Property TextFormatted As String
    End Class

    Public Class UltraMessageBoxManager
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ContainingControl As Control

        ' Header, text and footer as paragraphs of one MessageBox; returns the button pressed.
        Public Function ShowMessageBox(info As UltraMessageBoxInfo) As DialogResult
            Dim parts = {info.Header, FormattedText.Plain(info.TextFormatted), FormattedText.Plain(info.FooterFormatted)}
            Dim text = String.Join(vbCrLf & vbCrLf, parts.Where(Function(p) Not String.IsNullOrEmpty(p)))
            Return MessageBox.Show(ContainingControl, text, info.Caption, info.Buttons, info.Icon)
        End Function
    End Class

End Namespace
