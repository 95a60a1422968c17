<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 复习重点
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
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(复习重点))
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel3 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile3 = New Infragistics.Win.Misc.UltraTile
        Me.UltraTree = New Infragistics.Win.UltraWinTree.UltraTree
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid复习重点 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.AxWebBrowser知识点 = New AxSHDocVw.AxWebBrowser
        Me.UltraButton保存 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton删除重点 = New Infragistics.Win.Misc.UltraButton
        Me.UltraOptionSet文档 = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.UltraOptionSet文理 = New Infragistics.Win.UltraWinEditors.UltraOptionSet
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
        CType(Me.UltraGrid复习重点, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.AxWebBrowser知识点, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraOptionSet文档, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraOptionSet文理, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.UltraTile3.Caption = "分类目录"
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
        Me.UltraTile1.Caption = "复习重点"
        Me.UltraTile1.Control = Me.UltraGrid复习重点
        Me.UltraTile1.Controls.Add(Me.UltraGrid复习重点)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'UltraGrid复习重点
        '
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Appearance31.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid复习重点.DisplayLayout.Appearance = Appearance31
        Me.UltraGrid复习重点.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid复习重点.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance32.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance32.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance32.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid复习重点.DisplayLayout.GroupByBox.Appearance = Appearance32
        Appearance33.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid复习重点.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance33
        Me.UltraGrid复习重点.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance34.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance34.BackColor2 = System.Drawing.SystemColors.Control
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance34.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid复习重点.DisplayLayout.GroupByBox.PromptAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid复习重点.DisplayLayout.Override.ActiveCellAppearance = Appearance35
        Appearance36.BackColor = System.Drawing.SystemColors.Highlight
        Appearance36.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid复习重点.DisplayLayout.Override.ActiveRowAppearance = Appearance36
        Me.UltraGrid复习重点.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraGrid复习重点.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid复习重点.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid复习重点.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid复习重点.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid复习重点.DisplayLayout.Override.CardAreaAppearance = Appearance37
        Appearance38.BorderColor = System.Drawing.Color.Silver
        Appearance38.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid复习重点.DisplayLayout.Override.CellAppearance = Appearance38
        Me.UltraGrid复习重点.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid复习重点.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid复习重点.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance39.BackColor = System.Drawing.SystemColors.Control
        Appearance39.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance39.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance39.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid复习重点.DisplayLayout.Override.GroupByRowAppearance = Appearance39
        Appearance40.TextHAlignAsString = "Left"
        Me.UltraGrid复习重点.DisplayLayout.Override.HeaderAppearance = Appearance40
        Me.UltraGrid复习重点.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid复习重点.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        Appearance41.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid复习重点.DisplayLayout.Override.RowAppearance = Appearance41
        Me.UltraGrid复习重点.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid复习重点.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance42.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid复习重点.DisplayLayout.Override.TemplateAddRowAppearance = Appearance42
        Me.UltraGrid复习重点.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid复习重点.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid复习重点.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid复习重点.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid复习重点.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid复习重点.Name = "UltraGrid复习重点"
        Me.UltraGrid复习重点.Size = New System.Drawing.Size(276, 344)
        Me.UltraGrid复习重点.TabIndex = 1
        Me.UltraGrid复习重点.Text = "UltraGrid1"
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
        Me.UltraTile2.Caption = "复习重点内容"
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
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraButton保存)
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraButton删除重点)
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraOptionSet文档)
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraOptionSet文理)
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
        Me.AxWebBrowser知识点.OcxState = CType(resources.GetObject("AxWebBrowser知识点.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser知识点.Size = New System.Drawing.Size(570, 573)
        Me.AxWebBrowser知识点.TabIndex = 2
        '
        'UltraButton保存
        '
        Me.UltraButton保存.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton保存.Location = New System.Drawing.Point(350, 22)
        Me.UltraButton保存.Name = "UltraButton保存"
        Me.UltraButton保存.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton保存.TabIndex = 55
        Me.UltraButton保存.Text = "保存"
        '
        'UltraButton删除重点
        '
        Me.UltraButton删除重点.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton删除重点.Location = New System.Drawing.Point(266, 22)
        Me.UltraButton删除重点.Name = "UltraButton删除重点"
        Me.UltraButton删除重点.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton删除重点.TabIndex = 54
        Me.UltraButton删除重点.Text = "删除重点"
        '
        'UltraOptionSet文档
        '
        Me.UltraOptionSet文档.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraOptionSet文档.CheckedIndex = 0
        ValueListItem5.DataValue = "DOC文档"
        ValueListItem5.DisplayText = "DOC文档"
        ValueListItem6.DataValue = "PPT文档"
        ValueListItem6.DisplayText = "PPT文档"
        Me.UltraOptionSet文档.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem5, ValueListItem6})
        Me.UltraOptionSet文档.Location = New System.Drawing.Point(48, 18)
        Me.UltraOptionSet文档.Name = "UltraOptionSet文档"
        Me.UltraOptionSet文档.Size = New System.Drawing.Size(96, 42)
        Me.UltraOptionSet文档.TabIndex = 53
        Me.UltraOptionSet文档.Text = "DOC文档"
        '
        'UltraOptionSet文理
        '
        Me.UltraOptionSet文理.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraOptionSet文理.CheckedIndex = 0
        ValueListItem1.DataValue = "无"
        ValueListItem1.DisplayText = "无"
        ValueListItem2.DataValue = "文"
        ValueListItem2.DisplayText = "文"
        ValueListItem3.DataValue = "理"
        ValueListItem3.DisplayText = "理"
        Me.UltraOptionSet文理.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3})
        Me.UltraOptionSet文理.Location = New System.Drawing.Point(150, 18)
        Me.UltraOptionSet文理.Name = "UltraOptionSet文理"
        Me.UltraOptionSet文理.Size = New System.Drawing.Size(96, 60)
        Me.UltraOptionSet文理.TabIndex = 52
        Me.UltraOptionSet文理.Text = "无"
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
        '复习重点
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(890, 696)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "复习重点"
        Me.Text = "复习重点"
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
        CType(Me.UltraGrid复习重点, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.AxWebBrowser知识点, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSet文档, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSet文理, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid复习重点 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents AxWebBrowser知识点 As AxSHDocVw.AxWebBrowser
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraOptionSet文档 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraOptionSet文理 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel3 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile3 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTree As Infragistics.Win.UltraWinTree.UltraTree
    Friend WithEvents UltraButton删除重点 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton保存 As Infragistics.Win.Misc.UltraButton
End Class
