<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 用户分类管理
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.UltraComboEditor类别 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel类别 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTree = New Infragistics.Win.UltraWinTree.UltraTree()
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraLabelInfor = New Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor()
        Me.UltraButton下载分类 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor分类 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton退出 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton册除分类 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton新建下级 = New Infragistics.Win.Misc.UltraButton()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.UltraComboEditor类别, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.UltraTextEditor分类, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.UltraTilePanel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.UltraTilePanel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(912, 642)
        Me.SplitContainer1.SplitterDistance = 310
        Me.SplitContainer1.TabIndex = 0
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(310, 642)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = "用户分类"
        Me.UltraTile2.Control = Me.SplitContainer2
        Me.UltraTile2.Controls.Add(Me.SplitContainer2)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 18)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.UltraComboEditor类别)
        Me.SplitContainer2.Panel1.Controls.Add(Me.UltraLabel类别)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraTree)
        Me.SplitContainer2.Size = New System.Drawing.Size(290, 604)
        Me.SplitContainer2.SplitterDistance = 96
        Me.SplitContainer2.TabIndex = 0
        '
        'UltraComboEditor类别
        '
        Me.UltraComboEditor类别.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ValueListItem1.DataValue = "复习重点"
        ValueListItem1.DisplayText = "复习重点"
        ValueListItem2.DataValue = "个人信息分类"
        ValueListItem2.DisplayText = "个人信息分类"
        Me.UltraComboEditor类别.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.UltraComboEditor类别.Location = New System.Drawing.Point(63, 32)
        Me.UltraComboEditor类别.Name = "UltraComboEditor类别"
        Me.UltraComboEditor类别.Size = New System.Drawing.Size(144, 21)
        Me.UltraComboEditor类别.TabIndex = 19
        Me.UltraComboEditor类别.Text = "复习重点"
        '
        'UltraLabel类别
        '
        Me.UltraLabel类别.AutoSize = True
        Me.UltraLabel类别.Location = New System.Drawing.Point(22, 34)
        Me.UltraLabel类别.Name = "UltraLabel类别"
        Me.UltraLabel类别.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel类别.TabIndex = 17
        Me.UltraLabel类别.Text = "类别:"
        '
        'UltraTree
        '
        Me.UltraTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTree.Location = New System.Drawing.Point(0, 0)
        Me.UltraTree.Name = "UltraTree"
        Me.UltraTree.Size = New System.Drawing.Size(290, 504)
        Me.UltraTree.TabIndex = 4
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(598, 642)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "管理分类"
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
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabelInfor)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton下载分类)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor分类)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton退出)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton册除分类)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton新建下级)
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 18)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(578, 604)
        Me.UltraPanel1.TabIndex = 0
        '
        'UltraLabelInfor
        '
        Me.UltraLabelInfor.Location = New System.Drawing.Point(102, 165)
        Me.UltraLabelInfor.Name = "UltraLabelInfor"
        Me.UltraLabelInfor.Size = New System.Drawing.Size(330, 212)
        Me.UltraLabelInfor.TabIndex = 20
        Me.UltraLabelInfor.Value = ""
        '
        'UltraButton下载分类
        '
        Me.UltraButton下载分类.Location = New System.Drawing.Point(268, 100)
        Me.UltraButton下载分类.Name = "UltraButton下载分类"
        Me.UltraButton下载分类.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton下载分类.TabIndex = 18
        Me.UltraButton下载分类.Text = "下载分类"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(50, 32)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel1.TabIndex = 17
        Me.UltraLabel1.Text = "分类:"
        '
        'UltraTextEditor分类
        '
        Me.UltraTextEditor分类.Location = New System.Drawing.Point(102, 27)
        Me.UltraTextEditor分类.Name = "UltraTextEditor分类"
        Me.UltraTextEditor分类.Size = New System.Drawing.Size(330, 21)
        Me.UltraTextEditor分类.TabIndex = 16
        '
        'UltraButton退出
        '
        Me.UltraButton退出.Location = New System.Drawing.Point(351, 100)
        Me.UltraButton退出.Name = "UltraButton退出"
        Me.UltraButton退出.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton退出.TabIndex = 15
        Me.UltraButton退出.Text = "保存退出"
        '
        'UltraButton册除分类
        '
        Me.UltraButton册除分类.Location = New System.Drawing.Point(185, 100)
        Me.UltraButton册除分类.Name = "UltraButton册除分类"
        Me.UltraButton册除分类.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton册除分类.TabIndex = 14
        Me.UltraButton册除分类.Text = "册除分类"
        '
        'UltraButton新建下级
        '
        Me.UltraButton新建下级.Location = New System.Drawing.Point(102, 100)
        Me.UltraButton新建下级.Name = "UltraButton新建下级"
        Me.UltraButton新建下级.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton新建下级.TabIndex = 13
        Me.UltraButton新建下级.Text = "新建下级"
        '
        '用户分类管理
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(912, 642)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "用户分类管理"
        Me.Text = "分类管理"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.UltraComboEditor类别, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.UltraTextEditor分类, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTree As Infragistics.Win.UltraWinTree.UltraTree
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton册除分类 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton新建下级 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTextEditor分类 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel类别 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraComboEditor类别 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraButton下载分类 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabelInfor As Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor
End Class
