<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 用户所属卷名
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraButton保存数据 = New Infragistics.Win.Misc.UltraButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Label题型 = New System.Windows.Forms.Label()
        Me.UltraTextEditor题型 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton添加题型 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton退出 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton删除题型 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraGrid用户所试题属试卷名 = New Infragistics.Win.UltraWinGrid.UltraGrid()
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
        CType(Me.UltraTextEditor题型, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        CType(Me.UltraGrid用户所试题属试卷名, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraButton保存数据
        '
        Me.UltraButton保存数据.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton保存数据.Location = New System.Drawing.Point(410, 7)
        Me.UltraButton保存数据.Name = "UltraButton保存数据"
        Me.UltraButton保存数据.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton保存数据.TabIndex = 17
        Me.UltraButton保存数据.Text = "保存数据"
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
        Me.SplitContainer1.Size = New System.Drawing.Size(810, 539)
        Me.SplitContainer1.SplitterDistance = 143
        Me.SplitContainer1.TabIndex = 1
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(810, 143)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = " 用户所试题属试卷名"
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
        Me.SplitContainer2.Size = New System.Drawing.Size(790, 105)
        Me.SplitContainer2.SplitterDistance = 43
        Me.SplitContainer2.TabIndex = 0
        '
        'Label题型
        '
        Me.Label题型.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label题型.AutoSize = True
        Me.Label题型.Location = New System.Drawing.Point(226, 18)
        Me.Label题型.Name = "Label题型"
        Me.Label题型.Size = New System.Drawing.Size(35, 12)
        Me.Label题型.TabIndex = 21
        Me.Label题型.Text = "题型:"
        '
        'UltraTextEditor题型
        '
        Me.UltraTextEditor题型.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraTextEditor题型.Location = New System.Drawing.Point(267, 14)
        Me.UltraTextEditor题型.Name = "UltraTextEditor题型"
        Me.UltraTextEditor题型.Size = New System.Drawing.Size(292, 21)
        Me.UltraTextEditor题型.TabIndex = 20
        '
        'UltraButton添加题型
        '
        Me.UltraButton添加题型.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton添加题型.Location = New System.Drawing.Point(236, 7)
        Me.UltraButton添加题型.Name = "UltraButton添加题型"
        Me.UltraButton添加题型.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton添加题型.TabIndex = 16
        Me.UltraButton添加题型.Text = "添加题型"
        '
        'UltraButton退出
        '
        Me.UltraButton退出.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton退出.Location = New System.Drawing.Point(497, 7)
        Me.UltraButton退出.Name = "UltraButton退出"
        Me.UltraButton退出.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton退出.TabIndex = 19
        Me.UltraButton退出.Text = "退出"
        '
        'UltraButton删除题型
        '
        Me.UltraButton删除题型.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton删除题型.Location = New System.Drawing.Point(323, 7)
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
        Me.UltraTilePanel1.Size = New System.Drawing.Size(810, 392)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "所试题属试卷名"
        Me.UltraTile1.Control = Me.UltraGrid用户所试题属试卷名
        Me.UltraTile1.Controls.Add(Me.UltraGrid用户所试题属试卷名)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'UltraGrid用户所试题属试卷名
        '
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Appearance = Appearance1
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance5.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.GroupByBox.Appearance = Appearance5
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance2
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance3.BackColor2 = System.Drawing.SystemColors.Control
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.GroupByBox.PromptAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.ActiveCellAppearance = Appearance4
        Appearance22.BackColor = System.Drawing.SystemColors.Highlight
        Appearance22.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.ActiveRowAppearance = Appearance22
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.CardAreaAppearance = Appearance6
        Appearance39.BorderColor = System.Drawing.Color.Silver
        Appearance39.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.CellAppearance = Appearance39
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance13.BackColor = System.Drawing.SystemColors.Control
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.GroupByRowAppearance = Appearance13
        Appearance14.TextHAlignAsString = "Left"
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.HeaderAppearance = Appearance14
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.RowAppearance = Appearance15
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance27.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.Override.TemplateAddRowAppearance = Appearance27
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid用户所试题属试卷名.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid用户所试题属试卷名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid用户所试题属试卷名.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid用户所试题属试卷名.Name = "UltraGrid用户所试题属试卷名"
        Me.UltraGrid用户所试题属试卷名.Size = New System.Drawing.Size(790, 354)
        Me.UltraGrid用户所试题属试卷名.TabIndex = 4
        '
        '用户所属卷名
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(810, 539)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "用户所属卷名"
        Me.Text = "用户所属卷名"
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
        CType(Me.UltraTextEditor题型, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        CType(Me.UltraGrid用户所试题属试卷名, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraButton保存数据 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label题型 As System.Windows.Forms.Label
    Friend WithEvents UltraTextEditor题型 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraButton添加题型 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton删除题型 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid用户所试题属试卷名 As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
