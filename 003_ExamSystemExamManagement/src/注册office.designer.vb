<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 注册office
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UltraButton注册office = New Infragistics.Win.Misc.UltraButton()
        Me.SuspendLayout()
        '
        'UltraButton注册office
        '
        Me.UltraButton注册office.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton注册office.Location = New System.Drawing.Point(198, 137)
        Me.UltraButton注册office.Name = "UltraButton注册office"
        Me.UltraButton注册office.Size = New System.Drawing.Size(138, 48)
        Me.UltraButton注册office.TabIndex = 5
        Me.UltraButton注册office.Text = "注册office"
        '
        '注册office
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 553)
        Me.Controls.Add(Me.UltraButton注册office)
        Me.Name = "注册office"
        Me.Text = "注册office"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraButton注册office As Infragistics.Win.Misc.UltraButton
End Class
