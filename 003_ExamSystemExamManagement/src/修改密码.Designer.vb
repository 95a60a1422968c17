<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 修改密码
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
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraButton退出修改 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton修改密码 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor旧密码 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor新密码 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor重复新密码 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.UltraTextEditor旧密码, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor新密码, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor重复新密码, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(701, 581)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "修改密码"
        Me.UltraTile1.Control = Me.UltraPanel1
        Me.UltraTile1.Controls.Add(Me.UltraPanel1)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor重复新密码)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel4)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor新密码)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor旧密码)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton修改密码)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton退出修改)
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 18)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(681, 543)
        Me.UltraPanel1.TabIndex = 0
        '
        'UltraButton退出修改
        '
        Me.UltraButton退出修改.Location = New System.Drawing.Point(202, 134)
        Me.UltraButton退出修改.Name = "UltraButton退出修改"
        Me.UltraButton退出修改.Size = New System.Drawing.Size(93, 46)
        Me.UltraButton退出修改.TabIndex = 0
        Me.UltraButton退出修改.Text = "退出修改"
        '
        'UltraButton修改密码
        '
        Me.UltraButton修改密码.Location = New System.Drawing.Point(94, 134)
        Me.UltraButton修改密码.Name = "UltraButton修改密码"
        Me.UltraButton修改密码.Size = New System.Drawing.Size(93, 46)
        Me.UltraButton修改密码.TabIndex = 1
        Me.UltraButton修改密码.Text = "修改密码"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(42, 44)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(100, 17)
        Me.UltraLabel1.TabIndex = 2
        Me.UltraLabel1.Text = "旧密码:"
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(42, 72)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(100, 17)
        Me.UltraLabel2.TabIndex = 3
        Me.UltraLabel2.Text = "新密码:"
        '
        'UltraTextEditor旧密码
        '
        Me.UltraTextEditor旧密码.Location = New System.Drawing.Point(102, 42)
        Me.UltraTextEditor旧密码.Name = "UltraTextEditor旧密码"
        Me.UltraTextEditor旧密码.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.UltraTextEditor旧密码.Size = New System.Drawing.Size(193, 21)
        Me.UltraTextEditor旧密码.TabIndex = 4
        '
        'UltraTextEditor新密码
        '
        Me.UltraTextEditor新密码.Location = New System.Drawing.Point(102, 70)
        Me.UltraTextEditor新密码.Name = "UltraTextEditor新密码"
        Me.UltraTextEditor新密码.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.UltraTextEditor新密码.Size = New System.Drawing.Size(193, 21)
        Me.UltraTextEditor新密码.TabIndex = 5
        '
        'UltraTextEditor重复新密码
        '
        Me.UltraTextEditor重复新密码.Location = New System.Drawing.Point(102, 98)
        Me.UltraTextEditor重复新密码.Name = "UltraTextEditor重复新密码"
        Me.UltraTextEditor重复新密码.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.UltraTextEditor重复新密码.Size = New System.Drawing.Size(193, 21)
        Me.UltraTextEditor重复新密码.TabIndex = 8
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(42, 100)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(100, 17)
        Me.UltraLabel4.TabIndex = 6
        Me.UltraLabel4.Text = "新密码:"
        '
        '修改密码
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(701, 581)
        Me.Controls.Add(Me.UltraTilePanel1)
        Me.Name = "修改密码"
        Me.Text = "修改密码"
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.UltraTextEditor旧密码, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor新密码, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor重复新密码, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraButton修改密码 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton退出修改 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor重复新密码 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor新密码 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor旧密码 As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
