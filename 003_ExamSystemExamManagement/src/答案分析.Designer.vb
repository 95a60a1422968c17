<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 答案分析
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(答案分析))
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile()
        Me.AxWebBrowser答案分析 = New AxSHDocVw.AxWebBrowser()
        Me.UltraTilePanel3 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile3 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraButton完成 = New Infragistics.Win.Misc.UltraButton()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        CType(Me.AxWebBrowser答案分析, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel3.SuspendLayout()
        Me.UltraTile3.SuspendLayout()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTilePanel2)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.UltraTilePanel3)
        Me.SplitContainer3.Size = New System.Drawing.Size(837, 644)
        Me.SplitContainer3.SplitterDistance = 510
        Me.SplitContainer3.TabIndex = 1
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(837, 510)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = " 答案分析"
        Me.UltraTile2.Control = Me.AxWebBrowser答案分析
        Me.UltraTile2.Controls.Add(Me.AxWebBrowser答案分析)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
        '
        'AxWebBrowser答案分析
        '
        Me.AxWebBrowser答案分析.Enabled = True
        Me.AxWebBrowser答案分析.Location = New System.Drawing.Point(0, 18)
        Me.AxWebBrowser答案分析.OcxState = CType(resources.GetObject("AxWebBrowser答案分析.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser答案分析.Size = New System.Drawing.Size(817, 472)
        Me.AxWebBrowser答案分析.TabIndex = 0
        '
        'UltraTilePanel3
        '
        Me.UltraTilePanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel3.Name = "UltraTilePanel3"
        Me.UltraTilePanel3.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel3.Size = New System.Drawing.Size(837, 130)
        Me.UltraTilePanel3.TabIndex = 0
        Me.UltraTilePanel3.Tiles.Add(Me.UltraTile3)
        '
        'UltraTile3
        '
        Me.UltraTile3.Caption = "答案"
        Me.UltraTile3.Control = Me.UltraPanel1
        Me.UltraTile3.Controls.Add(Me.UltraPanel1)
        Me.UltraTile3.Name = "UltraTile3"
        Me.UltraTile3.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile3.TabIndex = 0
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton完成)
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 18)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(817, 92)
        Me.UltraPanel1.TabIndex = 0
        '
        'UltraButton完成
        '
        Me.UltraButton完成.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton完成.Location = New System.Drawing.Point(319, 30)
        Me.UltraButton完成.Name = "UltraButton完成"
        Me.UltraButton完成.Size = New System.Drawing.Size(76, 34)
        Me.UltraButton完成.TabIndex = 4
        Me.UltraButton完成.Text = "完成"
        '
        '答案分析
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(837, 644)
        Me.Controls.Add(Me.SplitContainer3)
        Me.Name = "答案分析"
        Me.Text = "答案分析"
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        CType(Me.AxWebBrowser答案分析, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel3.ResumeLayout(False)
        Me.UltraTile3.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents AxWebBrowser答案分析 As AxSHDocVw.AxWebBrowser
    Friend WithEvents UltraTilePanel3 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile3 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraButton完成 As Infragistics.Win.Misc.UltraButton
End Class
