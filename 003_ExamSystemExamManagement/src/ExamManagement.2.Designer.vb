<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 公式录入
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(公式录入))
        Me.UltraFormattedTextEditor2 = New Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor()
        Me.UltraButton安装公式录入模块 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton注册公式录入 = New Infragistics.Win.Misc.UltraButton()
        Me.SuspendLayout()
        '
        'UltraFormattedTextEditor2
        '
        Me.UltraFormattedTextEditor2.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance1.FontData.BoldAsString = "False"
        Appearance1.FontData.ItalicAsString = "False"
        Appearance1.FontData.Name = "宋体"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.FontData.StrikeoutAsString = "False"
        Appearance1.FontData.UnderlineAsString = "False"
        Me.UltraFormattedTextEditor2.Appearance = Appearance1
        Me.UltraFormattedTextEditor2.Location = New System.Drawing.Point(170, 187)
        Me.UltraFormattedTextEditor2.Name = "UltraFormattedTextEditor2"
        Me.UltraFormattedTextEditor2.Size = New System.Drawing.Size(280, 194)
        Me.UltraFormattedTextEditor2.TabIndex = 12
        Me.UltraFormattedTextEditor2.Value = resources.GetString("UltraFormattedTextEditor2.Value")
        '
        'UltraButton安装公式录入模块
        '
        Me.UltraButton安装公式录入模块.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton安装公式录入模块.Location = New System.Drawing.Point(170, 79)
        Me.UltraButton安装公式录入模块.Name = "UltraButton安装公式录入模块"
        Me.UltraButton安装公式录入模块.Size = New System.Drawing.Size(138, 48)
        Me.UltraButton安装公式录入模块.TabIndex = 10
        Me.UltraButton安装公式录入模块.Text = "安装公式录入模块"
        '
        'UltraButton注册公式录入
        '
        Me.UltraButton注册公式录入.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton注册公式录入.Location = New System.Drawing.Point(170, 133)
        Me.UltraButton注册公式录入.Name = "UltraButton注册公式录入"
        Me.UltraButton注册公式录入.Size = New System.Drawing.Size(138, 48)
        Me.UltraButton注册公式录入.TabIndex = 11
        Me.UltraButton注册公式录入.Text = "公式录入模块注册"
        '
        '公式录入
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 461)
        Me.Controls.Add(Me.UltraFormattedTextEditor2)
        Me.Controls.Add(Me.UltraButton安装公式录入模块)
        Me.Controls.Add(Me.UltraButton注册公式录入)
        Me.Name = "公式录入"
        Me.Text = "公式录入"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraFormattedTextEditor2 As Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor
    Friend WithEvents UltraButton安装公式录入模块 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton注册公式录入 As Infragistics.Win.Misc.UltraButton
End Class
