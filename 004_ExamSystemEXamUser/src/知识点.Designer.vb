<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 知识点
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel3 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile3 = New Infragistics.Win.Misc.UltraTile
        Me.UltraTree = New Infragistics.Win.UltraWinTree.UltraTree
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid知识点 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.AxWebBrowser知识点 = New AxSHDocVw.AxWebBrowser
        Me.UltraButton加入复习重点 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton退出 = New Infragistics.Win.Misc.UltraButton
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel3.SuspendLayout()
        Me.UltraTile3.SuspendLayout()
        CType(Me.UltraTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        CType(Me.UltraGrid知识点, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.AxWebBrowser知识点, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.UltraTilePanel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(890, 696)
        Me.SplitContainer1.SplitterDistance = 296
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTilePanel3)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.UltraTilePanel1)
        Me.SplitContainer3.Size = New System.Drawing.Size(296, 696)
        Me.SplitContainer3.SplitterDistance = 310
        Me.SplitContainer3.TabIndex = 1
        '
        'UltraTilePanel3
        '
        Me.UltraTilePanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel3.Name = "UltraTilePanel3"
        Me.UltraTilePanel3.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel3.Size = New System.Drawing.Size(296, 310)
        Me.UltraTilePanel3.TabIndex = 0
        Me.UltraTilePanel3.Tiles.Add(Me.UltraTile3)
        '
        'UltraTile3
        '
        Me.UltraTile3.Caption = "知识点分类"
        Me.UltraTile3.Control = Me.UltraTree
        Me.UltraTile3.Controls.Add(Me.UltraTree)
        Me.UltraTile3.Name = "UltraTile3"
        Me.UltraTile3.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile3.TabIndex = 0
        '
        'UltraTree
        '
        Me.UltraTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTree.Location = New System.Drawing.Point(0, 18)
        Me.UltraTree.Name = "UltraTree"
        Me.UltraTree.Size = New System.Drawing.Size(276, 272)
        Me.UltraTree.TabIndex = 5
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(296, 382)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "知识点"
        Me.UltraTile1.Control = Me.UltraGrid知识点
        Me.UltraTile1.Controls.Add(Me.UltraGrid知识点)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'UltraGrid知识点
        '
        Me.UltraGrid知识点.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid知识点.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid知识点.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid知识点.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid知识点.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid知识点.Name = "UltraGrid知识点"
        Me.UltraGrid知识点.Size = New System.Drawing.Size(276, 344)
        Me.UltraGrid知识点.TabIndex = 1
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(590, 696)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = "知识点内容"
        Me.UltraTile2.Control = Me.SplitContainer2
        Me.UltraTile2.Controls.Add(Me.SplitContainer2)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 18)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.AxWebBrowser知识点)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraButton加入复习重点)
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraButton退出)
        Me.SplitContainer2.Size = New System.Drawing.Size(570, 658)
        Me.SplitContainer2.SplitterDistance = 573
        Me.SplitContainer2.TabIndex = 0
        '
        'AxWebBrowser知识点
        '
        Me.AxWebBrowser知识点.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWebBrowser知识点.Enabled = True
        Me.AxWebBrowser知识点.Location = New System.Drawing.Point(0, 0)
        Me.AxWebBrowser知识点.Size = New System.Drawing.Size(570, 573)
        Me.AxWebBrowser知识点.TabIndex = 2
        '
        'UltraButton加入复习重点
        '
        Me.UltraButton加入复习重点.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton加入复习重点.Location = New System.Drawing.Point(320, 22)
        Me.UltraButton加入复习重点.Name = "UltraButton加入复习重点"
        Me.UltraButton加入复习重点.Size = New System.Drawing.Size(111, 38)
        Me.UltraButton加入复习重点.TabIndex = 54
        Me.UltraButton加入复习重点.Text = "加入复习重点"
        '
        'UltraButton退出
        '
        Me.UltraButton退出.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton退出.Location = New System.Drawing.Point(434, 22)
        Me.UltraButton退出.Name = "UltraButton退出"
        Me.UltraButton退出.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton退出.TabIndex = 0
        Me.UltraButton退出.Text = "退出"
        '
        '知识点
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(890, 696)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "知识点"
        Me.Text = "知识点"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel3.ResumeLayout(False)
        Me.UltraTile3.ResumeLayout(False)
        CType(Me.UltraTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        CType(Me.UltraGrid知识点, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.AxWebBrowser知识点, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel3 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile3 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTree As Infragistics.Win.UltraWinTree.UltraTree
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid知识点 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents AxWebBrowser知识点 As AxSHDocVw.AxWebBrowser
    Friend WithEvents UltraButton加入复习重点 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
End Class
