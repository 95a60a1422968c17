<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 用户试题难度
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim GroupByBoxAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Label题型 = New System.Windows.Forms.Label
        Me.UltraButton保存数据 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton添加题型 = New Infragistics.Win.Misc.UltraButton
        Me.UltraGrid用户试题难度 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraButton退出 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton删除题型 = New Infragistics.Win.Misc.UltraButton
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile
        Me.UltraTextEditor题型 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        CType(Me.UltraGrid用户试题难度, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        CType(Me.UltraTextEditor题型, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label题型
        '
        Me.Label题型.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label题型.AutoSize = True
        Me.Label题型.Location = New System.Drawing.Point(239, 29)
        Me.Label题型.Name = "Label题型"
        Me.Label题型.Size = New System.Drawing.Size(35, 12)
        Me.Label题型.TabIndex = 21
        Me.Label题型.Text = "题型:"
        '
        'UltraButton保存数据
        '
        Me.UltraButton保存数据.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton保存数据.Location = New System.Drawing.Point(415, 7)
        Me.UltraButton保存数据.Name = "UltraButton保存数据"
        Me.UltraButton保存数据.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton保存数据.TabIndex = 17
        Me.UltraButton保存数据.Text = "保存数据"
        '
        'UltraButton添加题型
        '
        Me.UltraButton添加题型.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton添加题型.Location = New System.Drawing.Point(241, 7)
        Me.UltraButton添加题型.Name = "UltraButton添加题型"
        Me.UltraButton添加题型.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton添加题型.TabIndex = 16
        Me.UltraButton添加题型.Text = "添加题型"
        '
        'UltraGrid用户试题难度
        '
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid用户试题难度.DisplayLayout.Appearance = Appearance1
        Me.UltraGrid用户试题难度.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid用户试题难度.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        GroupByBoxAppearance1.BackColor = System.Drawing.SystemColors.ActiveBorder
        GroupByBoxAppearance1.BackColor2 = System.Drawing.SystemColors.ControlDark
        GroupByBoxAppearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        GroupByBoxAppearance1.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid用户试题难度.DisplayLayout.GroupByBox.Appearance = GroupByBoxAppearance1
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid用户试题难度.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.UltraGrid用户试题难度.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid用户试题难度.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid用户试题难度.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.SystemColors.Highlight
        Appearance6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid用户试题难度.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.UltraGrid用户试题难度.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraGrid用户试题难度.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid用户试题难度.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid用户试题难度.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid用户试题难度.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid用户试题难度.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid用户试题难度.DisplayLayout.Override.CellAppearance = Appearance8
        Me.UltraGrid用户试题难度.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid用户试题难度.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid用户试题难度.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid用户试题难度.DisplayLayout.Override.GroupByRowAppearance = Appearance9
        Appearance2.TextHAlignAsString = "Left"
        Me.UltraGrid用户试题难度.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.UltraGrid用户试题难度.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid用户试题难度.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid用户试题难度.DisplayLayout.Override.RowAppearance = Appearance10
        Me.UltraGrid用户试题难度.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid用户试题难度.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid用户试题难度.DisplayLayout.Override.TemplateAddRowAppearance = Appearance11
        Me.UltraGrid用户试题难度.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid用户试题难度.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid用户试题难度.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid用户试题难度.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid用户试题难度.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid用户试题难度.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid用户试题难度.Name = "UltraGrid用户试题难度"
        Me.UltraGrid用户试题难度.Size = New System.Drawing.Size(816, 401)
        Me.UltraGrid用户试题难度.TabIndex = 4
        '
        'UltraButton退出
        '
        Me.UltraButton退出.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton退出.Location = New System.Drawing.Point(502, 7)
        Me.UltraButton退出.Name = "UltraButton退出"
        Me.UltraButton退出.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton退出.TabIndex = 19
        Me.UltraButton退出.Text = "退出"
        '
        'UltraButton删除题型
        '
        Me.UltraButton删除题型.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton删除题型.Location = New System.Drawing.Point(328, 7)
        Me.UltraButton删除题型.Name = "UltraButton删除题型"
        Me.UltraButton删除题型.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton删除题型.TabIndex = 18
        Me.UltraButton删除题型.Text = "删除题型"
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(836, 439)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "用户题型"
        Me.UltraTile1.Control = Me.UltraGrid用户试题难度
        Me.UltraTile1.Controls.Add(Me.UltraGrid用户试题难度)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'UltraTextEditor题型
        '
        Me.UltraTextEditor题型.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraTextEditor题型.Location = New System.Drawing.Point(280, 25)
        Me.UltraTextEditor题型.Name = "UltraTextEditor题型"
        Me.UltraTextEditor题型.Size = New System.Drawing.Size(292, 21)
        Me.UltraTextEditor题型.TabIndex = 20
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.UltraTilePanel2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.UltraTilePanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(836, 603)
        Me.SplitContainer1.SplitterDistance = 160
        Me.SplitContainer1.TabIndex = 1
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(836, 160)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = "添加用户题型"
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label题型)
        Me.SplitContainer2.Panel1.Controls.Add(Me.UltraTextEditor题型)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraButton保存数据)
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraButton添加题型)
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraButton退出)
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraButton删除题型)
        Me.SplitContainer2.Size = New System.Drawing.Size(816, 122)
        Me.SplitContainer2.SplitterDistance = 61
        Me.SplitContainer2.TabIndex = 0
        '
        '用户试题难度
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(836, 603)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "用户试题难度"
        Me.Text = "用户试题难度"
        CType(Me.UltraGrid用户试题难度, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        CType(Me.UltraTextEditor题型, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label题型 As System.Windows.Forms.Label
    Friend WithEvents UltraButton保存数据 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton添加题型 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGrid用户试题难度 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton删除题型 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTextEditor题型 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
End Class
