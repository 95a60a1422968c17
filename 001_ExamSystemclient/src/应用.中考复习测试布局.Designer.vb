Partial Class 应用
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "九年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "九年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "九年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo11 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo12 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo13 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo14 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo15 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo16 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo17 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo18 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo19 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo20 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo21 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "中考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'PictureBox英语资知点c3
        '
        Me.PictureBox英语资知点c3.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox英语资知点c3.Location = New System.Drawing.Point(458, 5)
        Me.PictureBox英语资知点c3.Name = "PictureBox英语资知点c3"
        Me.PictureBox英语资知点c3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点c3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点c3.TabIndex = 103
        Me.PictureBox英语资知点c3.TabStop = False
        UltraToolTipInfo1.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span>"
        UltraToolTipInfo1.ToolTipTitle = "九年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点c3, UltraToolTipInfo1)
        '
        'PictureBox数学资知点c3
        '
        Me.PictureBox数学资知点c3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点c3.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点c3.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox数学资知点c3.Location = New System.Drawing.Point(533, 5)
        Me.PictureBox数学资知点c3.Name = "PictureBox数学资知点c3"
        Me.PictureBox数学资知点c3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点c3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点c3.TabIndex = 102
        Me.PictureBox数学资知点c3.TabStop = False
        UltraToolTipInfo2.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo2.ToolTipTitle = "九年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点c3, UltraToolTipInfo2)
        '
        'PictureBox语文资知点c3
        '
        Me.PictureBox语文资知点c3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点c3.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点c3.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox语文资知点c3.Location = New System.Drawing.Point(608, 5)
        Me.PictureBox语文资知点c3.Name = "PictureBox语文资知点c3"
        Me.PictureBox语文资知点c3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点c3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点c3.TabIndex = 101
        Me.PictureBox语文资知点c3.TabStop = False
        UltraToolTipInfo3.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo3.ToolTipTitle = "九年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点c3, UltraToolTipInfo3)
        '
        'UltraTilePanel28
        '
        Me.UltraTilePanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel28.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel28.Name = "UltraTilePanel28"
        Me.UltraTilePanel28.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel28.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel28.TabIndex = 0
        Me.UltraTilePanel28.Tiles.Add(Me.UltraTile31)
        '
        'UltraTile31
        '
        Me.UltraTile31.Caption = "最新知知点"
        Me.UltraTile31.Control = Me.UltraGrid九年级
        Me.UltraTile31.Controls.Add(Me.UltraGrid九年级)
        Me.UltraTile31.Name = "UltraTile31"
        Me.UltraTile31.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile31.TabIndex = 0
        '
        'UltraGrid九年级
        '
        appearance10.BackColor = System.Drawing.SystemColors.Window
        appearance10.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid九年级.DisplayLayout.Appearance = appearance10
        Me.UltraGrid九年级.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid九年级.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        appearance59.BackColor = System.Drawing.SystemColors.ActiveBorder
        appearance59.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance59.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance59.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid九年级.DisplayLayout.GroupByBox.Appearance = appearance59
        appearance11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid九年级.DisplayLayout.GroupByBox.BandLabelAppearance = appearance11
        Me.UltraGrid九年级.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        appearance12.BackColor = System.Drawing.SystemColors.ControlLightLight
        appearance12.BackColor2 = System.Drawing.SystemColors.Control
        appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid九年级.DisplayLayout.GroupByBox.PromptAppearance = appearance12
        appearance13.BackColor = System.Drawing.SystemColors.Window
        appearance13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid九年级.DisplayLayout.Override.ActiveCellAppearance = appearance13
        appearance14.BackColor = System.Drawing.SystemColors.Highlight
        appearance14.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid九年级.DisplayLayout.Override.ActiveRowAppearance = appearance14
        Me.UltraGrid九年级.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid九年级.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid九年级.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid九年级.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid九年级.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        appearance15.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid九年级.DisplayLayout.Override.CardAreaAppearance = appearance15
        appearance16.BorderColor = System.Drawing.Color.Silver
        appearance16.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid九年级.DisplayLayout.Override.CellAppearance = appearance16
        Me.UltraGrid九年级.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid九年级.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid九年级.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        appearance17.BackColor = System.Drawing.SystemColors.Control
        appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance17.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid九年级.DisplayLayout.Override.GroupByRowAppearance = appearance17
        appearance18.TextHAlignAsString = "Left"
        Me.UltraGrid九年级.DisplayLayout.Override.HeaderAppearance = appearance18
        Me.UltraGrid九年级.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid九年级.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        appearance19.BackColor = System.Drawing.SystemColors.Window
        appearance19.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid九年级.DisplayLayout.Override.RowAppearance = appearance19
        Me.UltraGrid九年级.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid九年级.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        appearance20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid九年级.DisplayLayout.Override.TemplateAddRowAppearance = appearance20
        Me.UltraGrid九年级.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid九年级.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid九年级.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid九年级.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid九年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid九年级.Name = "UltraGrid九年级"
        Me.UltraGrid九年级.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid九年级.TabIndex = 0
        Me.UltraGrid九年级.Text = "UltraGrid1"
        '
        'UltraTabPageControl10
        '
        Me.UltraTabPageControl10.Controls.Add(Me.SplitContainer15)
        Me.UltraTabPageControl10.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl10.Name = "UltraTabPageControl10"
        Me.UltraTabPageControl10.Size = New System.Drawing.Size(749, 666)
        '
        'SplitContainer15
        '
        Me.SplitContainer15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer15.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer15.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer15.Name = "SplitContainer15"
        Me.SplitContainer15.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer15.Panel1
        '
        Me.SplitContainer15.Panel1.Controls.Add(Me.UltraTilePanel29)
        '
        'SplitContainer15.Panel2
        '
        Me.SplitContainer15.Panel2.Controls.Add(Me.UltraTilePanel30)
        Me.SplitContainer15.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer15.SplitterDistance = 215
        Me.SplitContainer15.TabIndex = 130
        '
        'UltraTilePanel29
        '
        Me.UltraTilePanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel29.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel29.Name = "UltraTilePanel29"
        Me.UltraTilePanel29.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel29.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel29.TabIndex = 0
        Me.UltraTilePanel29.Tiles.Add(Me.UltraTile33)
        '
        'UltraTile33
        '
        Me.UltraTile33.Caption = "科目"
        Me.UltraTile33.Control = Me.UltraGroupBox中考复习
        Me.UltraTile33.Controls.Add(Me.UltraGroupBox中考复习)
        Me.UltraTile33.Name = "UltraTile33"
        Me.UltraTile33.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile33.TabIndex = 0
        '
        'UltraGroupBox中考复习
        '
        Me.UltraGroupBox中考复习.Controls.Add(Me.PictureBox地理资知点zkfx)
        Me.UltraGroupBox中考复习.Controls.Add(Me.PictureBox生物资知点zkfx)
        Me.UltraGroupBox中考复习.Controls.Add(Me.PictureBox历史资知点zkfx)
        Me.UltraGroupBox中考复习.Controls.Add(Me.PictureBox化学资知点zkfx)
        Me.UltraGroupBox中考复习.Controls.Add(Me.PictureBox物理资知点zkfx)
        Me.UltraGroupBox中考复习.Controls.Add(Me.PictureBox政治资知点zkfx)
        Me.UltraGroupBox中考复习.Controls.Add(Me.PictureBox英语资知点zkfx)
        Me.UltraGroupBox中考复习.Controls.Add(Me.PictureBox数学资知点zkfx)
        Me.UltraGroupBox中考复习.Controls.Add(Me.PictureBox语文资知点zkfx)
        Me.UltraGroupBox中考复习.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox中考复习.Name = "UltraGroupBox中考复习"
        Me.UltraGroupBox中考复习.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox中考复习.TabIndex = 0
        Me.UltraGroupBox中考复习.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'PictureBox地理资知点zkfx
        '
        Me.PictureBox地理资知点zkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox地理资知点zkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox地理资知点zkfx.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox地理资知点zkfx.Name = "PictureBox地理资知点zkfx"
        Me.PictureBox地理资知点zkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox地理资知点zkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox地理资知点zkfx.TabIndex = 127
        Me.PictureBox地理资知点zkfx.TabStop = False
        UltraToolTipInfo4.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">地理</span>"
        UltraToolTipInfo4.ToolTipTitle = "中考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox地理资知点zkfx, UltraToolTipInfo4)
        '
        'PictureBox生物资知点zkfx
        '
        Me.PictureBox生物资知点zkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox生物资知点zkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox生物资知点zkfx.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox生物资知点zkfx.Name = "PictureBox生物资知点zkfx"
        Me.PictureBox生物资知点zkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox生物资知点zkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox生物资知点zkfx.TabIndex = 126
        Me.PictureBox生物资知点zkfx.TabStop = False
        UltraToolTipInfo5.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">生物</span>"
        UltraToolTipInfo5.ToolTipTitle = "中考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox生物资知点zkfx, UltraToolTipInfo5)
        '
        'PictureBox历史资知点zkfx
        '
        Me.PictureBox历史资知点zkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox历史资知点zkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox历史资知点zkfx.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox历史资知点zkfx.Name = "PictureBox历史资知点zkfx"
        Me.PictureBox历史资知点zkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox历史资知点zkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox历史资知点zkfx.TabIndex = 125
        Me.PictureBox历史资知点zkfx.TabStop = False
        UltraToolTipInfo6.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">历史</span>"
        UltraToolTipInfo6.ToolTipTitle = "中考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox历史资知点zkfx, UltraToolTipInfo6)
        '
        'PictureBox化学资知点zkfx
        '
        Me.PictureBox化学资知点zkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox化学资知点zkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox化学资知点zkfx.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox化学资知点zkfx.Name = "PictureBox化学资知点zkfx"
        Me.PictureBox化学资知点zkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox化学资知点zkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox化学资知点zkfx.TabIndex = 124
        Me.PictureBox化学资知点zkfx.TabStop = False
        UltraToolTipInfo7.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">化学</span>"
        UltraToolTipInfo7.ToolTipTitle = "中考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox化学资知点zkfx, UltraToolTipInfo7)
        '
        'PictureBox物理资知点zkfx
        '
        Me.PictureBox物理资知点zkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点zkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点zkfx.Location = New System.Drawing.Point(308, 5)
        Me.PictureBox物理资知点zkfx.Name = "PictureBox物理资知点zkfx"
        Me.PictureBox物理资知点zkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点zkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点zkfx.TabIndex = 123
        Me.PictureBox物理资知点zkfx.TabStop = False
        UltraToolTipInfo8.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span>"
        UltraToolTipInfo8.ToolTipTitle = "中考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点zkfx, UltraToolTipInfo8)
        '
        'PictureBox政治资知点zkfx
        '
        Me.PictureBox政治资知点zkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox政治资知点zkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox政治资知点zkfx.Location = New System.Drawing.Point(383, 5)
        Me.PictureBox政治资知点zkfx.Name = "PictureBox政治资知点zkfx"
        Me.PictureBox政治资知点zkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox政治资知点zkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox政治资知点zkfx.TabIndex = 122
        Me.PictureBox政治资知点zkfx.TabStop = False
        UltraToolTipInfo9.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">政治</span>"
        UltraToolTipInfo9.ToolTipTitle = "中考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox政治资知点zkfx, UltraToolTipInfo9)
        '
        'PictureBox英语资知点zkfx
        '
        Me.PictureBox英语资知点zkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点zkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点zkfx.Location = New System.Drawing.Point(458, 5)
        Me.PictureBox英语资知点zkfx.Name = "PictureBox英语资知点zkfx"
        Me.PictureBox英语资知点zkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点zkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点zkfx.TabIndex = 121
        Me.PictureBox英语资知点zkfx.TabStop = False
        UltraToolTipInfo10.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span>"
        UltraToolTipInfo10.ToolTipTitle = "中考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点zkfx, UltraToolTipInfo10)
        '
        'PictureBox数学资知点zkfx
        '
        Me.PictureBox数学资知点zkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点zkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点zkfx.Location = New System.Drawing.Point(533, 5)
        Me.PictureBox数学资知点zkfx.Name = "PictureBox数学资知点zkfx"
        Me.PictureBox数学资知点zkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点zkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点zkfx.TabIndex = 120
        Me.PictureBox数学资知点zkfx.TabStop = False
        UltraToolTipInfo11.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo11.ToolTipTitle = "中考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点zkfx, UltraToolTipInfo11)
        '
        'PictureBox语文资知点zkfx
        '
        Me.PictureBox语文资知点zkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点zkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点zkfx.Location = New System.Drawing.Point(608, 5)
        Me.PictureBox语文资知点zkfx.Name = "PictureBox语文资知点zkfx"
        Me.PictureBox语文资知点zkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点zkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点zkfx.TabIndex = 119
        Me.PictureBox语文资知点zkfx.TabStop = False
        UltraToolTipInfo12.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo12.ToolTipTitle = "中考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点zkfx, UltraToolTipInfo12)
        '
        'UltraTilePanel30
        '
        Me.UltraTilePanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel30.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel30.Name = "UltraTilePanel30"
        Me.UltraTilePanel30.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel30.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel30.TabIndex = 0
        Me.UltraTilePanel30.Tiles.Add(Me.UltraTile34)
        '
        'UltraTile34
        '
        Me.UltraTile34.Caption = "最新知知点"
        Me.UltraTile34.Control = Me.UltraGrid中考
        Me.UltraTile34.Controls.Add(Me.UltraGrid中考)
        Me.UltraTile34.Name = "UltraTile34"
        Me.UltraTile34.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile34.TabIndex = 0
        '
        'UltraGrid中考
        '
        appearance57.BackColor = System.Drawing.SystemColors.Window
        appearance57.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid中考.DisplayLayout.Appearance = appearance57
        Me.UltraGrid中考.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid中考.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        appearance58.BackColor = System.Drawing.SystemColors.ActiveBorder
        appearance58.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance58.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance58.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid中考.DisplayLayout.GroupByBox.Appearance = appearance58
        appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid中考.DisplayLayout.GroupByBox.BandLabelAppearance = appearance21
        Me.UltraGrid中考.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        appearance22.BackColor = System.Drawing.SystemColors.ControlLightLight
        appearance22.BackColor2 = System.Drawing.SystemColors.Control
        appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid中考.DisplayLayout.GroupByBox.PromptAppearance = appearance22
        appearance23.BackColor = System.Drawing.SystemColors.Window
        appearance23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid中考.DisplayLayout.Override.ActiveCellAppearance = appearance23
        appearance24.BackColor = System.Drawing.SystemColors.Highlight
        appearance24.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid中考.DisplayLayout.Override.ActiveRowAppearance = appearance24
        Me.UltraGrid中考.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid中考.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid中考.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid中考.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid中考.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        appearance25.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid中考.DisplayLayout.Override.CardAreaAppearance = appearance25
        appearance26.BorderColor = System.Drawing.Color.Silver
        appearance26.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid中考.DisplayLayout.Override.CellAppearance = appearance26
        Me.UltraGrid中考.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid中考.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid中考.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        appearance27.BackColor = System.Drawing.SystemColors.Control
        appearance27.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance27.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance27.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid中考.DisplayLayout.Override.GroupByRowAppearance = appearance27
        appearance28.TextHAlignAsString = "Left"
        Me.UltraGrid中考.DisplayLayout.Override.HeaderAppearance = appearance28
        Me.UltraGrid中考.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid中考.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        appearance29.BackColor = System.Drawing.SystemColors.Window
        appearance29.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid中考.DisplayLayout.Override.RowAppearance = appearance29
        Me.UltraGrid中考.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid中考.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        appearance30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid中考.DisplayLayout.Override.TemplateAddRowAppearance = appearance30
        Me.UltraGrid中考.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid中考.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid中考.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid中考.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid中考.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid中考.Name = "UltraGrid中考"
        Me.UltraGrid中考.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid中考.TabIndex = 0
        Me.UltraGrid中考.Text = "UltraGrid1"
        '
        'UltraTabPageControl18
        '
        Me.UltraTabPageControl18.Controls.Add(Me.SplitContainer19)
        Me.UltraTabPageControl18.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl18.Name = "UltraTabPageControl18"
        Me.UltraTabPageControl18.Size = New System.Drawing.Size(749, 666)
        '
        'SplitContainer19
        '
        Me.SplitContainer19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer19.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer19.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer19.Name = "SplitContainer19"
        Me.SplitContainer19.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer19.Panel1
        '
        Me.SplitContainer19.Panel1.Controls.Add(Me.UltraTilePanel37)
        '
        'SplitContainer19.Panel2
        '
        Me.SplitContainer19.Panel2.Controls.Add(Me.UltraTilePanel38)
        Me.SplitContainer19.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer19.SplitterDistance = 215
        Me.SplitContainer19.TabIndex = 131
        '
        'UltraTilePanel37
        '
        Me.UltraTilePanel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel37.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel37.Name = "UltraTilePanel37"
        Me.UltraTilePanel37.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel37.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel37.TabIndex = 0
        Me.UltraTilePanel37.Tiles.Add(Me.UltraTile42)
        '
        'UltraTile42
        '
        Me.UltraTile42.Caption = "科目"
        Me.UltraTile42.Control = Me.UltraGroupBox中考测试
        Me.UltraTile42.Controls.Add(Me.UltraGroupBox中考测试)
        Me.UltraTile42.Name = "UltraTile42"
        Me.UltraTile42.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile42.TabIndex = 0
        '
        'UltraGroupBox中考测试
        '
        Me.UltraGroupBox中考测试.Controls.Add(Me.PictureBox地理资知点zkcs)
        Me.UltraGroupBox中考测试.Controls.Add(Me.PictureBox生物资知点zkcs)
        Me.UltraGroupBox中考测试.Controls.Add(Me.PictureBox历史资知点zkcs)
        Me.UltraGroupBox中考测试.Controls.Add(Me.PictureBox化学资知点zkcs)
        Me.UltraGroupBox中考测试.Controls.Add(Me.PictureBox物理资知点zkcs)
        Me.UltraGroupBox中考测试.Controls.Add(Me.PictureBox政治资知点zkcs)
        Me.UltraGroupBox中考测试.Controls.Add(Me.PictureBox英语资知点zkcs)
        Me.UltraGroupBox中考测试.Controls.Add(Me.PictureBox数学资知点zkcs)
        Me.UltraGroupBox中考测试.Controls.Add(Me.PictureBox语文资知点zkcs)
        Me.UltraGroupBox中考测试.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox中考测试.Name = "UltraGroupBox中考测试"
        Me.UltraGroupBox中考测试.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox中考测试.TabIndex = 0
        Me.UltraGroupBox中考测试.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'PictureBox地理资知点zkcs
        '
        Me.PictureBox地理资知点zkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox地理资知点zkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox地理资知点zkcs.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox地理资知点zkcs.Name = "PictureBox地理资知点zkcs"
        Me.PictureBox地理资知点zkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox地理资知点zkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox地理资知点zkcs.TabIndex = 127
        Me.PictureBox地理资知点zkcs.TabStop = False
        UltraToolTipInfo13.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">地理</span>"
        UltraToolTipInfo13.ToolTipTitle = "中考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox地理资知点zkcs, UltraToolTipInfo13)
        '
        'PictureBox生物资知点zkcs
        '
        Me.PictureBox生物资知点zkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox生物资知点zkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox生物资知点zkcs.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox生物资知点zkcs.Name = "PictureBox生物资知点zkcs"
        Me.PictureBox生物资知点zkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox生物资知点zkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox生物资知点zkcs.TabIndex = 126
        Me.PictureBox生物资知点zkcs.TabStop = False
        UltraToolTipInfo14.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">生物</span>"
        UltraToolTipInfo14.ToolTipTitle = "中考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox生物资知点zkcs, UltraToolTipInfo14)
        '
        'PictureBox历史资知点zkcs
        '
        Me.PictureBox历史资知点zkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox历史资知点zkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox历史资知点zkcs.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox历史资知点zkcs.Name = "PictureBox历史资知点zkcs"
        Me.PictureBox历史资知点zkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox历史资知点zkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox历史资知点zkcs.TabIndex = 125
        Me.PictureBox历史资知点zkcs.TabStop = False
        UltraToolTipInfo15.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">历史</span>"
        UltraToolTipInfo15.ToolTipTitle = "中考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox历史资知点zkcs, UltraToolTipInfo15)
        '
        'PictureBox化学资知点zkcs
        '
        Me.PictureBox化学资知点zkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox化学资知点zkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox化学资知点zkcs.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox化学资知点zkcs.Name = "PictureBox化学资知点zkcs"
        Me.PictureBox化学资知点zkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox化学资知点zkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox化学资知点zkcs.TabIndex = 124
        Me.PictureBox化学资知点zkcs.TabStop = False
        UltraToolTipInfo16.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">化学</span>"
        UltraToolTipInfo16.ToolTipTitle = "中考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox化学资知点zkcs, UltraToolTipInfo16)
        '
        'PictureBox物理资知点zkcs
        '
        Me.PictureBox物理资知点zkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点zkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点zkcs.Location = New System.Drawing.Point(308, 5)
        Me.PictureBox物理资知点zkcs.Name = "PictureBox物理资知点zkcs"
        Me.PictureBox物理资知点zkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点zkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点zkcs.TabIndex = 123
        Me.PictureBox物理资知点zkcs.TabStop = False
        UltraToolTipInfo17.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span>"
        UltraToolTipInfo17.ToolTipTitle = "中考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点zkcs, UltraToolTipInfo17)
        '
        'PictureBox政治资知点zkcs
        '
        Me.PictureBox政治资知点zkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox政治资知点zkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox政治资知点zkcs.Location = New System.Drawing.Point(383, 5)
        Me.PictureBox政治资知点zkcs.Name = "PictureBox政治资知点zkcs"
        Me.PictureBox政治资知点zkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox政治资知点zkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox政治资知点zkcs.TabIndex = 122
        Me.PictureBox政治资知点zkcs.TabStop = False
        UltraToolTipInfo18.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">政治</span>"
        UltraToolTipInfo18.ToolTipTitle = "中考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox政治资知点zkcs, UltraToolTipInfo18)
        '
        'PictureBox英语资知点zkcs
        '
        Me.PictureBox英语资知点zkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点zkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点zkcs.Location = New System.Drawing.Point(458, 5)
        Me.PictureBox英语资知点zkcs.Name = "PictureBox英语资知点zkcs"
        Me.PictureBox英语资知点zkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点zkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点zkcs.TabIndex = 121
        Me.PictureBox英语资知点zkcs.TabStop = False
        UltraToolTipInfo19.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span>"
        UltraToolTipInfo19.ToolTipTitle = "中考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点zkcs, UltraToolTipInfo19)
        '
        'PictureBox数学资知点zkcs
        '
        Me.PictureBox数学资知点zkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点zkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点zkcs.Location = New System.Drawing.Point(533, 5)
        Me.PictureBox数学资知点zkcs.Name = "PictureBox数学资知点zkcs"
        Me.PictureBox数学资知点zkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点zkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点zkcs.TabIndex = 120
        Me.PictureBox数学资知点zkcs.TabStop = False
        UltraToolTipInfo20.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo20.ToolTipTitle = "中考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点zkcs, UltraToolTipInfo20)
        '
        'PictureBox语文资知点zkcs
        '
        Me.PictureBox语文资知点zkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点zkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点zkcs.Location = New System.Drawing.Point(608, 5)
        Me.PictureBox语文资知点zkcs.Name = "PictureBox语文资知点zkcs"
        Me.PictureBox语文资知点zkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点zkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点zkcs.TabIndex = 119
        Me.PictureBox语文资知点zkcs.TabStop = False
        UltraToolTipInfo21.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo21.ToolTipTitle = "中考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点zkcs, UltraToolTipInfo21)
        '
        'UltraTilePanel38
        '
        Me.UltraTilePanel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel38.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel38.Name = "UltraTilePanel38"
        Me.UltraTilePanel38.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel38.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel38.TabIndex = 0
        Me.UltraTilePanel38.Tiles.Add(Me.UltraTile43)
        '
        'UltraTile43
        '
        Me.UltraTile43.Caption = "最新知知点"
        Me.UltraTile43.Control = Me.UltraGrid3
        Me.UltraTile43.Controls.Add(Me.UltraGrid3)
        Me.UltraTile43.Name = "UltraTile43"
        Me.UltraTile43.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile43.TabIndex = 0
        '
        'UltraGrid3
        '
        appearance53.BackColor = System.Drawing.SystemColors.Window
        appearance53.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid3.DisplayLayout.Appearance = appearance53
        Me.UltraGrid3.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid3.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        appearance54.BackColor = System.Drawing.SystemColors.ActiveBorder
        appearance54.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance54.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid3.DisplayLayout.GroupByBox.Appearance = appearance54
        appearance31.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid3.DisplayLayout.GroupByBox.BandLabelAppearance = appearance31
        Me.UltraGrid3.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        appearance32.BackColor = System.Drawing.SystemColors.ControlLightLight
        appearance32.BackColor2 = System.Drawing.SystemColors.Control
        appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance32.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid3.DisplayLayout.GroupByBox.PromptAppearance = appearance32
    End Sub

End Class
