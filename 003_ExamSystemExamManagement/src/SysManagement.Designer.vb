<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 字符串加解密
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
        Me.UltraTextEditor源字符串 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor目标字符串 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton加密 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton解密 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraButton退出 = New Infragistics.Win.Misc.UltraButton()
        CType(Me.UltraTextEditor源字符串, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor目标字符串, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTextEditor源字符串
        '
        Me.UltraTextEditor源字符串.Location = New System.Drawing.Point(121, 26)
        Me.UltraTextEditor源字符串.Multiline = True
        Me.UltraTextEditor源字符串.Name = "UltraTextEditor源字符串"
        Me.UltraTextEditor源字符串.Size = New System.Drawing.Size(667, 124)
        Me.UltraTextEditor源字符串.TabIndex = 0
        '
        'UltraTextEditor目标字符串
        '
        Me.UltraTextEditor目标字符串.Location = New System.Drawing.Point(121, 156)
        Me.UltraTextEditor目标字符串.Multiline = True
        Me.UltraTextEditor目标字符串.Name = "UltraTextEditor目标字符串"
        Me.UltraTextEditor目标字符串.Size = New System.Drawing.Size(667, 124)
        Me.UltraTextEditor目标字符串.TabIndex = 0
        '
        'UltraButton加密
        '
        Me.UltraButton加密.Location = New System.Drawing.Point(301, 304)
        Me.UltraButton加密.Name = "UltraButton加密"
        Me.UltraButton加密.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton加密.TabIndex = 1
        Me.UltraButton加密.Text = "加密"
        '
        'UltraButton解密
        '
        Me.UltraButton解密.Location = New System.Drawing.Point(406, 304)
        Me.UltraButton解密.Name = "UltraButton解密"
        Me.UltraButton解密.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton解密.TabIndex = 2
        Me.UltraButton解密.Text = "解密"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 68)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(79, 23)
        Me.UltraLabel1.TabIndex = 3
        Me.UltraLabel1.Text = "源字符串:"
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 207)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(79, 23)
        Me.UltraLabel2.TabIndex = 4
        Me.UltraLabel2.Text = "目标字符串:"
        '
        'UltraButton退出
        '
        Me.UltraButton退出.Location = New System.Drawing.Point(511, 304)
        Me.UltraButton退出.Name = "UltraButton退出"
        Me.UltraButton退出.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton退出.TabIndex = 5
        Me.UltraButton退出.Text = "退出"
        '
        '字符串加解密
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(832, 453)
        Me.Controls.Add(Me.UltraButton退出)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.UltraButton解密)
        Me.Controls.Add(Me.UltraButton加密)
        Me.Controls.Add(Me.UltraTextEditor目标字符串)
        Me.Controls.Add(Me.UltraTextEditor源字符串)
        Me.Name = "字符串加解密"
        Me.Text = "字符串加解密"
        CType(Me.UltraTextEditor源字符串, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor目标字符串, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraTextEditor源字符串 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor目标字符串 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraButton加密 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton解密 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
End Class
