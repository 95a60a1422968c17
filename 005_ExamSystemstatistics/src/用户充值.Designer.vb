<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 用户充值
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
        Me.UltraButton充值 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTextEditor卡号 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor密码 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel卡号 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel密码 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraFormattedTextEditor信息 = New Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraButton查询 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor用户名 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor用户名1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        CType(Me.UltraTextEditor卡号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor密码, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor用户名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor用户名1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraButton充值
        '
        Me.UltraButton充值.Location = New System.Drawing.Point(291, 152)
        Me.UltraButton充值.Name = "UltraButton充值"
        Me.UltraButton充值.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton充值.TabIndex = 0
        Me.UltraButton充值.Text = "充值"
        '
        'UltraTextEditor卡号
        '
        Me.UltraTextEditor卡号.Location = New System.Drawing.Point(115, 15)
        Me.UltraTextEditor卡号.Name = "UltraTextEditor卡号"
        Me.UltraTextEditor卡号.Size = New System.Drawing.Size(257, 21)
        Me.UltraTextEditor卡号.TabIndex = 1
        Me.UltraTextEditor卡号.Text = "FB4386174986"
        '
        'UltraTextEditor密码
        '
        Me.UltraTextEditor密码.Location = New System.Drawing.Point(115, 42)
        Me.UltraTextEditor密码.Name = "UltraTextEditor密码"
        Me.UltraTextEditor密码.Size = New System.Drawing.Size(257, 21)
        Me.UltraTextEditor密码.TabIndex = 2
        Me.UltraTextEditor密码.Text = "CARD_PASSWORD"
        '
        'UltraLabel卡号
        '
        Me.UltraLabel卡号.AutoSize = True
        Me.UltraLabel卡号.Location = New System.Drawing.Point(74, 19)
        Me.UltraLabel卡号.Name = "UltraLabel卡号"
        Me.UltraLabel卡号.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel卡号.TabIndex = 3
        Me.UltraLabel卡号.Text = "卡号:"
        '
        'UltraLabel密码
        '
        Me.UltraLabel密码.AutoSize = True
        Me.UltraLabel密码.Location = New System.Drawing.Point(74, 46)
        Me.UltraLabel密码.Name = "UltraLabel密码"
        Me.UltraLabel密码.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel密码.TabIndex = 4
        Me.UltraLabel密码.Text = "密码:"
        '
        'UltraFormattedTextEditor信息
        '
        Me.UltraFormattedTextEditor信息.Location = New System.Drawing.Point(115, 207)
        Me.UltraFormattedTextEditor信息.Name = "UltraFormattedTextEditor信息"
        Me.UltraFormattedTextEditor信息.Size = New System.Drawing.Size(257, 231)
        Me.UltraFormattedTextEditor信息.TabIndex = 5
        Me.UltraFormattedTextEditor信息.Value = ""
        '
        'UltraLabel1
        '
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(74, 207)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel1.TabIndex = 3
        Me.UltraLabel1.Text = "信息:"
        '
        'UltraButton查询
        '
        Me.UltraButton查询.Location = New System.Drawing.Point(204, 152)
        Me.UltraButton查询.Name = "UltraButton查询"
        Me.UltraButton查询.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton查询.TabIndex = 6
        Me.UltraButton查询.Text = "查询"
        '
        'UltraLabel2
        '
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(24, 73)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(85, 16)
        Me.UltraLabel2.TabIndex = 8
        Me.UltraLabel2.Text = "待充值用户名:"
        '
        'UltraTextEditor用户名
        '
        Me.UltraTextEditor用户名.Location = New System.Drawing.Point(115, 69)
        Me.UltraTextEditor用户名.Name = "UltraTextEditor用户名"
        Me.UltraTextEditor用户名.Size = New System.Drawing.Size(257, 21)
        Me.UltraTextEditor用户名.TabIndex = 7
        '
        'UltraLabel3
        '
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(35, 100)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(72, 16)
        Me.UltraLabel3.TabIndex = 10
        Me.UltraLabel3.Text = "确认用户名:"
        '
        'UltraTextEditor用户名1
        '
        Me.UltraTextEditor用户名1.Location = New System.Drawing.Point(115, 96)
        Me.UltraTextEditor用户名1.Name = "UltraTextEditor用户名1"
        Me.UltraTextEditor用户名1.Size = New System.Drawing.Size(257, 21)
        Me.UltraTextEditor用户名1.TabIndex = 9
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(839, 560)
        Me.UltraTilePanel1.TabIndex = 11
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "用户充值"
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
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel卡号)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel3)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton充值)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor用户名1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor卡号)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor密码)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor用户名)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton查询)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel密码)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraFormattedTextEditor信息)
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 18)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(819, 522)
        Me.UltraPanel1.TabIndex = 0
        '
        '用户充值
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 560)
        Me.Controls.Add(Me.UltraTilePanel1)
        Me.Name = "用户充值"
        Me.ShowIcon = False
        Me.Text = "用户充值"
        CType(Me.UltraTextEditor卡号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor密码, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor用户名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor用户名1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraButton充值 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTextEditor卡号 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor密码 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel卡号 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel密码 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraFormattedTextEditor信息 As Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton查询 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor用户名 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor用户名1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
End Class
