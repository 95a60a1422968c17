Partial Class 应用
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab11 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab12 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab13 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab14 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab15 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab16 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab17 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab18 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "中考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(应用))
        UltraToolTipInfo1.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>" & _
            ""
        UltraToolTipInfo1.ToolTipTitle = "高考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点Gksj, UltraToolTipInfo1)
        Me.PictureBox语文资知点Gksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点Gksj.Image = My.Resources.我要测试Leave
        Me.PictureBox语文资知点Gksj.Location = New System.Drawing.Point(608, 5)
        Me.PictureBox语文资知点Gksj.Name = "PictureBox语文资知点Gksj"
        Me.PictureBox语文资知点Gksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点Gksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点Gksj.TabIndex = 117
        Me.PictureBox语文资知点Gksj.TabStop = False
        UltraToolTipInfo2.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>" & _
            ""
        UltraToolTipInfo2.ToolTipTitle = "高考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点Gksj, UltraToolTipInfo2)
        Me.UltraTilePanel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel36.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel36.Name = "UltraTilePanel36"
        Me.UltraTilePanel36.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel36.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel36.TabIndex = 0
        Me.UltraTilePanel36.Tiles.Add(Me.UltraTile41)
        Me.UltraTile41.Caption = "最新知知点"
        Me.UltraTile41.Control = Me.UltraGrid2
        Me.UltraTile41.Controls.Add(Me.UltraGrid2)
        Me.UltraTile41.Name = "UltraTile41"
        Me.UltraTile41.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile41.TabIndex = 0
        Appearance181.BackColor = System.Drawing.SystemColors.Window
        Appearance181.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid2.DisplayLayout.Appearance = Appearance181
        Me.UltraGrid2.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid2.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance183.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance183.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance183.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance183.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid2.DisplayLayout.GroupByBox.Appearance = Appearance183
        Appearance184.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid2.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance184
        Me.UltraGrid2.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance186.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance186.BackColor2 = System.Drawing.SystemColors.Control
        Appearance186.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance186.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid2.DisplayLayout.GroupByBox.PromptAppearance = Appearance186
        Appearance187.BackColor = System.Drawing.SystemColors.Window
        Appearance187.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid2.DisplayLayout.Override.ActiveCellAppearance = Appearance187
        Appearance188.BackColor = System.Drawing.SystemColors.Highlight
        Appearance188.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid2.DisplayLayout.Override.ActiveRowAppearance = Appearance188
        Me.UltraGrid2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraGrid2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid2.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid2.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance189.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid2.DisplayLayout.Override.CardAreaAppearance = Appearance189
        Appearance190.BorderColor = System.Drawing.Color.Silver
        Appearance190.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid2.DisplayLayout.Override.CellAppearance = Appearance190
        Me.UltraGrid2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid2.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid2.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance191.BackColor = System.Drawing.SystemColors.Control
        Appearance191.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance191.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance191.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance191.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid2.DisplayLayout.Override.GroupByRowAppearance = Appearance191
        Appearance192.TextHAlignAsString = "Left"
        Me.UltraGrid2.DisplayLayout.Override.HeaderAppearance = Appearance192
        Me.UltraGrid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid2.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance193.BackColor = System.Drawing.SystemColors.Window
        Appearance193.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid2.DisplayLayout.Override.RowAppearance = Appearance193
        Me.UltraGrid2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance194.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid2.DisplayLayout.Override.TemplateAddRowAppearance = Appearance194
        Me.UltraGrid2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid2.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid2.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid2.Name = "UltraGrid2"
        Me.UltraGrid2.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid2.TabIndex = 0
        Me.UltraGrid2.Text = "UltraGrid1"
        Me.UltraTabPageControl11.Controls.Add(Me.SplitContainer11)
        Me.UltraTabPageControl11.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl11.Name = "UltraTabPageControl11"
        Me.UltraTabPageControl11.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer11.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer11.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer11.Name = "SplitContainer11"
        Me.SplitContainer11.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer11.Panel1
        '
        Me.SplitContainer11.Panel1.Controls.Add(Me.UltraTilePanel21)
        '
        'SplitContainer11.Panel2
        '
        Me.SplitContainer11.Panel2.Controls.Add(Me.UltraTilePanel22)
        Me.SplitContainer11.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer11.SplitterDistance = 215
        Me.SplitContainer11.TabIndex = 126
        Me.UltraTilePanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel21.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel21.Name = "UltraTilePanel21"
        Me.UltraTilePanel21.NormalModeDimensions = New System.Drawing.Size(0, 0)
        Me.UltraTilePanel21.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel21.TabIndex = 0
        Me.UltraTilePanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel22.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel22.Name = "UltraTilePanel22"
        Me.UltraTilePanel22.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel22.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel22.TabIndex = 0
        Me.UltraTilePanel22.Tiles.Add(Me.UltraTile24)
        Me.UltraTile24.Caption = "最新知知点"
        Me.UltraTile24.Control = Me.UltraGrid小考
        Me.UltraTile24.Controls.Add(Me.UltraGrid小考)
        Me.UltraTile24.Name = "UltraTile24"
        Me.UltraTile24.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile24.TabIndex = 0
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid小考.DisplayLayout.Appearance = Appearance48
        Me.UltraGrid小考.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid小考.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance49.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance49.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance49.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid小考.DisplayLayout.GroupByBox.Appearance = Appearance49
        Appearance50.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid小考.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance50
        Me.UltraGrid小考.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance51.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance51.BackColor2 = System.Drawing.SystemColors.Control
        Appearance51.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance51.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid小考.DisplayLayout.GroupByBox.PromptAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.SystemColors.Window
        Appearance52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid小考.DisplayLayout.Override.ActiveCellAppearance = Appearance52
        Appearance53.BackColor = System.Drawing.SystemColors.Highlight
        Appearance53.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid小考.DisplayLayout.Override.ActiveRowAppearance = Appearance53
        Me.UltraGrid小考.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraGrid小考.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid小考.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid小考.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid小考.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid小考.DisplayLayout.Override.CardAreaAppearance = Appearance54
        Appearance55.BorderColor = System.Drawing.Color.Silver
        Appearance55.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid小考.DisplayLayout.Override.CellAppearance = Appearance55
        Me.UltraGrid小考.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid小考.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid小考.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance56.BackColor = System.Drawing.SystemColors.Control
        Appearance56.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance56.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance56.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance56.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid小考.DisplayLayout.Override.GroupByRowAppearance = Appearance56
        Appearance57.TextHAlignAsString = "Left"
        Me.UltraGrid小考.DisplayLayout.Override.HeaderAppearance = Appearance57
        Me.UltraGrid小考.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid小考.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance58.BackColor = System.Drawing.SystemColors.Window
        Appearance58.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid小考.DisplayLayout.Override.RowAppearance = Appearance58
        Me.UltraGrid小考.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid小考.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance59.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid小考.DisplayLayout.Override.TemplateAddRowAppearance = Appearance59
        Me.UltraGrid小考.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid小考.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid小考.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid小考.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid小考.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid小考.Name = "UltraGrid小考"
        Me.UltraGrid小考.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid小考.TabIndex = 0
        Me.UltraTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl5)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl7)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl8)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl9)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl10)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl12)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl13)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl14)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl15)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl16)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl17)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl18)
        Me.UltraTabControl.Controls.Add(Me.UltraTabPageControl19)
        Me.UltraTabControl.Location = New System.Drawing.Point(0, 18)
        Me.UltraTabControl.Name = "UltraTabControl"
        Me.UltraTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl.Size = New System.Drawing.Size(753, 692)
        Me.UltraTabControl.TabIndex = 0
        UltraTab1.Key = "一年级"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "一年级"
        UltraTab2.Key = "二年级"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "二年级"
        UltraTab3.Key = "三年级"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "三年级"
        UltraTab4.Key = "四年级"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "四年级"
        UltraTab5.Key = "五年级"
        UltraTab5.TabPage = Me.UltraTabPageControl5
        UltraTab5.Text = "五年级"
        UltraTab6.Key = "六年级"
        UltraTab6.TabPage = Me.UltraTabPageControl6
        UltraTab6.Text = "六年级"
        UltraTab7.Key = "七年级"
        UltraTab7.TabPage = Me.UltraTabPageControl7
        UltraTab7.Text = "七年级"
        UltraTab8.Key = "八年级"
        UltraTab8.TabPage = Me.UltraTabPageControl8
        UltraTab8.Text = "八年级"
        UltraTab9.Key = "九年级"
        UltraTab9.TabPage = Me.UltraTabPageControl9
        UltraTab9.Text = "九年级"
        UltraTab10.Key = "中考复习"
        UltraTab10.TabPage = Me.UltraTabPageControl10
        UltraTab10.Text = "中考复习"
        UltraTab11.Key = "中考测试"
        UltraTab11.TabPage = Me.UltraTabPageControl18
        UltraTab11.Text = "中考测试"
        UltraTab12.Key = "中考试卷"
        UltraTab12.TabPage = Me.UltraTabPageControl19
        UltraTab12.Text = "中考试卷"
        UltraTab13.Key = "高中一年级"
        UltraTab13.TabPage = Me.UltraTabPageControl12
        UltraTab13.Text = "高中一年级"
        UltraTab14.Key = "高中二年级"
        UltraTab14.TabPage = Me.UltraTabPageControl13
        UltraTab14.Text = "高中二年级"
        UltraTab15.Key = "高中三年级"
        UltraTab15.TabPage = Me.UltraTabPageControl14
        UltraTab15.Text = "高中三年级"
        UltraTab16.Key = "高考复习"
        UltraTab16.TabPage = Me.UltraTabPageControl15
        UltraTab16.Text = "高考复习"
        UltraTab17.Key = "高考测试"
        UltraTab17.TabPage = Me.UltraTabPageControl16
        UltraTab17.Text = "高考测试"
        UltraTab18.Key = "高考试卷"
        UltraTab18.TabPage = Me.UltraTabPageControl17
        UltraTab18.Text = "高考试卷"
        Me.UltraTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7, UltraTab8, UltraTab9, UltraTab10, UltraTab11, UltraTab12, UltraTab13, UltraTab14, UltraTab15, UltraTab16, UltraTab17, UltraTab18})
        UltraToolTipInfo3.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>" & _
            ""
        UltraToolTipInfo3.ToolTipTitle = "中考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UltraTabControl, UltraToolTipInfo3)
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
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
        Me.SplitContainer1.Size = New System.Drawing.Size(1015, 730)
        Me.SplitContainer1.SplitterDistance = 773
        Me.SplitContainer1.TabIndex = 1
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(773, 730)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile2)
        Me.UltraTile2.Caption = "知识点"
        Me.UltraTile2.Control = Me.UltraTabControl
        Me.UltraTile2.Controls.Add(Me.UltraTabControl)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(238, 730)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile1)
        Me.UltraTile1.Caption = "最新信息"
        Me.UltraTile1.Control = Me.AxWebBrowser最新信息
        Me.UltraTile1.Controls.Add(Me.AxWebBrowser最新信息)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        Me.AxWebBrowser最新信息.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWebBrowser最新信息.Enabled = True
        Me.AxWebBrowser最新信息.Location = New System.Drawing.Point(0, 18)
        Me.AxWebBrowser最新信息.OcxState = CType(resources.GetObject("AxWebBrowser最新信息.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser最新信息.Size = New System.Drawing.Size(218, 692)
        Me.AxWebBrowser最新信息.TabIndex = 3
        Me.UltraTile4.Name = "UltraTile4"
        Me.UltraTile4.TabIndex = 0
        Me.UltraFlowLayoutManager高三.ContainerControl = Me.UltraGroupBox高三
        Me.UltraFlowLayoutManager高三.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraFlowLayoutManager高考.ContainerControl = Me.UltraGroupBox高考复习
        Me.UltraFlowLayoutManager高考.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraFlowLayoutManager高二.ContainerControl = Me.UltraGroupBox高二
        Me.UltraFlowLayoutManager高二.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraFlowLayoutManager一年级.ContainerControl = Me.UltraGroupBox一年级
        Me.UltraFlowLayoutManager一年级.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraTile13.Name = "UltraTile13"
        Me.UltraTile13.TabIndex = 0
        Me.UltraFlowLayoutManager二年极.ContainerControl = Me.UltraGroupBox二年极
        Me.UltraFlowLayoutManager二年极.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraFlowLayoutManager三年级.ContainerControl = Me.UltraGroupBox三年级
        Me.UltraFlowLayoutManager三年级.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraTile18.Name = "UltraTile18"
        Me.UltraTile18.TabIndex = 0
        Me.UltraFlowLayoutManager四年级.ContainerControl = Me.UltraGroupBox四年级
        Me.UltraFlowLayoutManager四年级.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraFlowLayoutManager六年级.ContainerControl = Me.UltraGroupBox六年级
        Me.UltraFlowLayoutManager六年级.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraFlowLayoutManager小考.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraTile27.Name = "UltraTile27"
        Me.UltraTile27.TabIndex = 0
        Me.UltraFlowLayoutManager七年级.ContainerControl = Me.UltraGroupBox七年级
        Me.UltraFlowLayoutManager七年级.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraFlowLayoutManager八年级.ContainerControl = Me.UltraGroupBox八年级
        Me.UltraFlowLayoutManager八年级.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraTile32.Name = "UltraTile32"
        Me.UltraTile32.TabIndex = 0
        Me.UltraFlowLayoutManager九年级.ContainerControl = Me.UltraGroupBox九年级
        Me.UltraFlowLayoutManager九年级.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraTile35.Name = "UltraTile35"
        Me.UltraTile35.TabIndex = 0
        Me.UltraFlowLayoutManager中考.ContainerControl = Me.UltraGroupBox中考复习
        Me.UltraFlowLayoutManager中考.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraFlowLayoutManager高一.ContainerControl = Me.UltraGroupBox高一
        Me.UltraFlowLayoutManager高一.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraFlowLayoutManager五年级.ContainerControl = Me.UltraGroupBox五年级
        Me.UltraFlowLayoutManager五年级.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraFlowLayoutManager中考复习.ContainerControl = Me.UltraGroupBox中考复习
        Me.UltraFlowLayoutManager中考复习.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraFlowLayoutManager中考测试.ContainerControl = Me.UltraGroupBox中考测试
        Me.UltraFlowLayoutManager中考测试.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraFlowLayoutManager中考试卷.ContainerControl = Me.UltraGroupBox中考试卷
        Me.UltraFlowLayoutManager中考试卷.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraFlowLayoutManager高考试卷.ContainerControl = Me.UltraGroupBox高考试卷
        Me.UltraFlowLayoutManager高考试卷.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraFlowLayoutManager高考测试.ContainerControl = Me.UltraGroupBox高考测试
        Me.UltraFlowLayoutManager高考测试.HorizontalAlignment = Infragistics.Win.Layout.DefaultableFlowLayoutAlignment.Near
        Me.UltraToolTipManager1.ContainingControl = Me
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1015, 730)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "应用"
        Me.Text = "应用"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.ResumeLayout(False)
        CType(Me.UltraTilePanel9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel9.ResumeLayout(False)
        Me.UltraTile9.ResumeLayout(False)
        CType(Me.UltraGroupBox一年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox一年级.ResumeLayout(False)
        CType(Me.PictureBox数学资知点x1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox语文资知点x1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel10.ResumeLayout(False)
        Me.UltraTile10.ResumeLayout(False)
        CType(Me.UltraGrid一年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer6.ResumeLayout(False)
        CType(Me.UltraTilePanel11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel11.ResumeLayout(False)
        Me.UltraTile11.ResumeLayout(False)
        CType(Me.UltraGroupBox二年极, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox二年极.ResumeLayout(False)
        CType(Me.PictureBox数学资知点x2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox语文资知点x2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel12.ResumeLayout(False)
        Me.UltraTile12.ResumeLayout(False)
        CType(Me.UltraGrid二年极, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer7.ResumeLayout(False)
        CType(Me.UltraTilePanel13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel13.ResumeLayout(False)
        Me.UltraTile14.ResumeLayout(False)
        CType(Me.UltraGroupBox三年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox三年级.ResumeLayout(False)
        CType(Me.PictureBox英语资知点x3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox数学资知点x3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox语文资知点x3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel14.ResumeLayout(False)
        Me.UltraTile15.ResumeLayout(False)
        CType(Me.UltraGrid三年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer8.ResumeLayout(False)
        CType(Me.UltraTilePanel15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel15.ResumeLayout(False)
        Me.UltraTile16.ResumeLayout(False)
        CType(Me.UltraGroupBox四年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox四年级.ResumeLayout(False)
        CType(Me.PictureBox物理资知点X4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox英语资知点x4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox数学资知点x4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox语文资知点x4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel16.ResumeLayout(False)
        Me.UltraTile17.ResumeLayout(False)
        CType(Me.UltraGrid四年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.SplitContainer9.Panel1.ResumeLayout(False)
        Me.SplitContainer9.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer9.ResumeLayout(False)
        CType(Me.UltraTilePanel17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel17.ResumeLayout(False)
        Me.UltraTile19.ResumeLayout(False)
        CType(Me.UltraGroupBox五年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox五年级.ResumeLayout(False)
        CType(Me.PictureBox历史资知点X5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox物理资知点X5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox英语资知点x5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox数学资知点x5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox语文资知点x5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel18.ResumeLayout(False)
        Me.UltraTile20.ResumeLayout(False)
        CType(Me.UltraGrid五年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.SplitContainer10.Panel1.ResumeLayout(False)
        Me.SplitContainer10.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer10.ResumeLayout(False)
        CType(Me.UltraTilePanel19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel19.ResumeLayout(False)
        Me.UltraTile21.ResumeLayout(False)
        CType(Me.UltraGroupBox六年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox六年级.ResumeLayout(False)
        CType(Me.PictureBox历史资知点X6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox物理资知点x6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox英语资知点x6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox数学资知点x6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox语文资知点x6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel20.ResumeLayout(False)
        Me.UltraTile22.ResumeLayout(False)
        CType(Me.UltraGrid六年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.SplitContainer12.Panel1.ResumeLayout(False)
        Me.SplitContainer12.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer12.ResumeLayout(False)
        CType(Me.UltraTilePanel23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel23.ResumeLayout(False)
        Me.UltraTile25.ResumeLayout(False)
        CType(Me.UltraGroupBox七年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox七年级.ResumeLayout(False)
        CType(Me.PictureBox化学资知点C1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox物理资知点c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox地理资知点c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox生物资知点c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox历史资知点c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox政治资知点C1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox英语资知点c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox数学资知点c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox语文资知点c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel24.ResumeLayout(False)
        Me.UltraTile26.ResumeLayout(False)
        CType(Me.UltraGrid七年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl8.ResumeLayout(False)
        Me.SplitContainer13.Panel1.ResumeLayout(False)
        Me.SplitContainer13.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer13.ResumeLayout(False)
        CType(Me.UltraTilePanel25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel25.ResumeLayout(False)
        Me.UltraTile28.ResumeLayout(False)
        CType(Me.UltraGroupBox八年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox八年级.ResumeLayout(False)
        CType(Me.PictureBox地理资知点c2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox生物资知点c2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox历史资知点c2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox化学资知点c2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox物理资知点c2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox政治资知点C2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox英语资知点c2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox数学资知点c2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox语文资知点c2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel26.ResumeLayout(False)
        Me.UltraTile29.ResumeLayout(False)
        CType(Me.UltraGrid八年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl9.ResumeLayout(False)
        Me.SplitContainer14.Panel1.ResumeLayout(False)
        Me.SplitContainer14.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer14.ResumeLayout(False)
        CType(Me.UltraTilePanel27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel27.ResumeLayout(False)
        Me.UltraTile30.ResumeLayout(False)
        CType(Me.UltraGroupBox九年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox九年级.ResumeLayout(False)
        CType(Me.PictureBox地理资知点c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox生物资知点c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox历史资知点c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox化学资知点c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox物理资知点c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox政治资知点C3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox英语资知点c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox数学资知点c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox语文资知点c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel28.ResumeLayout(False)
        Me.UltraTile31.ResumeLayout(False)
        CType(Me.UltraGrid九年级, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl10.ResumeLayout(False)
        Me.SplitContainer15.Panel1.ResumeLayout(False)
        Me.SplitContainer15.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer15.ResumeLayout(False)
        CType(Me.UltraTilePanel29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel29.ResumeLayout(False)
        Me.UltraTile33.ResumeLayout(False)
        CType(Me.UltraGroupBox中考复习, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox中考复习.ResumeLayout(False)
        CType(Me.PictureBox地理资知点zkfx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox生物资知点zkfx, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
