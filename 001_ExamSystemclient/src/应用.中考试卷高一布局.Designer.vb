Partial Class 应用
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo458 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "中考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo459 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "中考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo460 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "中考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo461 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "中考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo462 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "中考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo463 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "中考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo464 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "中考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo465 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "中考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo466 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "中考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo468 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高一", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo469 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高一", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo470 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高一", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo471 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高一", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo472 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高一", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo473 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高一", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo474 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高一", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo475 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高一", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo476 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高一", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance80.BackColor = System.Drawing.SystemColors.Window
        Appearance80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid3.DisplayLayout.Override.ActiveCellAppearance = Appearance80
        Appearance81.BackColor = System.Drawing.SystemColors.Highlight
        Appearance81.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid3.DisplayLayout.Override.ActiveRowAppearance = Appearance81
        Me.UltraGrid3.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid3.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid3.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid3.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid3.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance93.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid3.DisplayLayout.Override.CardAreaAppearance = Appearance93
        Appearance94.BorderColor = System.Drawing.Color.Silver
        Appearance94.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid3.DisplayLayout.Override.CellAppearance = Appearance94
        Me.UltraGrid3.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid3.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid3.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance95.BackColor = System.Drawing.SystemColors.Control
        Appearance95.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance95.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance95.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance95.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid3.DisplayLayout.Override.GroupByRowAppearance = Appearance95
        Appearance96.TextHAlignAsString = "Left"
        Me.UltraGrid3.DisplayLayout.Override.HeaderAppearance = Appearance96
        Me.UltraGrid3.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid3.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance97.BackColor = System.Drawing.SystemColors.Window
        Appearance97.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid3.DisplayLayout.Override.RowAppearance = Appearance97
        Me.UltraGrid3.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid3.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance98.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid3.DisplayLayout.Override.TemplateAddRowAppearance = Appearance98
        Me.UltraGrid3.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid3.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid3.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid3.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid3.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid3.Name = "UltraGrid3"
        Me.UltraGrid3.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid3.TabIndex = 0
        Me.UltraGrid3.Text = "UltraGrid1"
        Me.UltraTabPageControl19.Controls.Add(Me.SplitContainer20)
        Me.UltraTabPageControl19.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl19.Name = "UltraTabPageControl19"
        Me.UltraTabPageControl19.Size = New System.Drawing.Size(749, 666)
        '
        'SplitContainer20
        '
        Me.SplitContainer20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer20.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer20.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer20.Name = "SplitContainer20"
        Me.SplitContainer20.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer20.Panel1
        '
        Me.SplitContainer20.Panel1.Controls.Add(Me.UltraTilePanel39)
        '
        'SplitContainer20.Panel2
        '
        Me.SplitContainer20.Panel2.Controls.Add(Me.UltraTilePanel40)
        Me.SplitContainer20.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer20.SplitterDistance = 215
        Me.SplitContainer20.TabIndex = 132
        '
        'UltraTilePanel39
        '
        Me.UltraTilePanel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel39.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel39.Name = "UltraTilePanel39"
        Me.UltraTilePanel39.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel39.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel39.TabIndex = 0
        Me.UltraTilePanel39.Tiles.Add(Me.UltraTile44)
        '
        'UltraTile44
        '
        Me.UltraTile44.Caption = "科目"
        Me.UltraTile44.Control = Me.UltraGroupBox中考试卷
        Me.UltraTile44.Controls.Add(Me.UltraGroupBox中考试卷)
        Me.UltraTile44.Name = "UltraTile44"
        Me.UltraTile44.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile44.TabIndex = 0
        '
        'UltraGroupBox中考试卷
        '
        Me.UltraGroupBox中考试卷.Controls.Add(Me.PictureBox地理资知点zksj)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.PictureBox生物资知点zksj)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.PictureBox历史资知点zksj)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.PictureBox化学资知点zksj)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.PictureBox物理资知点zksj)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.PictureBox政治资知点zksj)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.PictureBox英语资知点zksj)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.PictureBox数学资知点zksj)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.PictureBox语文资知点zksj)
        Me.UltraGroupBox中考试卷.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox中考试卷.Name = "UltraGroupBox中考试卷"
        Me.UltraGroupBox中考试卷.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox中考试卷.TabIndex = 0
        Me.UltraGroupBox中考试卷.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'PictureBox地理资知点zksj
        '
        Me.PictureBox地理资知点zksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox地理资知点zksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox地理资知点zksj.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox地理资知点zksj.Name = "PictureBox地理资知点zksj"
        Me.PictureBox地理资知点zksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox地理资知点zksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox地理资知点zksj.TabIndex = 127
        Me.PictureBox地理资知点zksj.TabStop = False
        UltraToolTipInfo458.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">地理</span>"
        UltraToolTipInfo458.ToolTipTitle = "中考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox地理资知点zksj, UltraToolTipInfo458)
        '
        'PictureBox生物资知点zksj
        '
        Me.PictureBox生物资知点zksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox生物资知点zksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox生物资知点zksj.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox生物资知点zksj.Name = "PictureBox生物资知点zksj"
        Me.PictureBox生物资知点zksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox生物资知点zksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox生物资知点zksj.TabIndex = 126
        Me.PictureBox生物资知点zksj.TabStop = False
        UltraToolTipInfo459.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">生物</span>"
        UltraToolTipInfo459.ToolTipTitle = "中考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox生物资知点zksj, UltraToolTipInfo459)
        '
        'PictureBox历史资知点zksj
        '
        Me.PictureBox历史资知点zksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox历史资知点zksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox历史资知点zksj.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox历史资知点zksj.Name = "PictureBox历史资知点zksj"
        Me.PictureBox历史资知点zksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox历史资知点zksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox历史资知点zksj.TabIndex = 125
        Me.PictureBox历史资知点zksj.TabStop = False
        UltraToolTipInfo460.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">历史</span>"
        UltraToolTipInfo460.ToolTipTitle = "中考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox历史资知点zksj, UltraToolTipInfo460)
        '
        'PictureBox化学资知点zksj
        '
        Me.PictureBox化学资知点zksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox化学资知点zksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox化学资知点zksj.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox化学资知点zksj.Name = "PictureBox化学资知点zksj"
        Me.PictureBox化学资知点zksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox化学资知点zksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox化学资知点zksj.TabIndex = 124
        Me.PictureBox化学资知点zksj.TabStop = False
        UltraToolTipInfo461.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">化学</span>"
        UltraToolTipInfo461.ToolTipTitle = "中考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox化学资知点zksj, UltraToolTipInfo461)
        '
        'PictureBox物理资知点zksj
        '
        Me.PictureBox物理资知点zksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点zksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点zksj.Location = New System.Drawing.Point(308, 5)
        Me.PictureBox物理资知点zksj.Name = "PictureBox物理资知点zksj"
        Me.PictureBox物理资知点zksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点zksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点zksj.TabIndex = 123
        Me.PictureBox物理资知点zksj.TabStop = False
        UltraToolTipInfo462.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span>"
        UltraToolTipInfo462.ToolTipTitle = "中考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点zksj, UltraToolTipInfo462)
        '
        'PictureBox政治资知点zksj
        '
        Me.PictureBox政治资知点zksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox政治资知点zksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox政治资知点zksj.Location = New System.Drawing.Point(383, 5)
        Me.PictureBox政治资知点zksj.Name = "PictureBox政治资知点zksj"
        Me.PictureBox政治资知点zksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox政治资知点zksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox政治资知点zksj.TabIndex = 122
        Me.PictureBox政治资知点zksj.TabStop = False
        UltraToolTipInfo463.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">政治</span>"
        UltraToolTipInfo463.ToolTipTitle = "中考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox政治资知点zksj, UltraToolTipInfo463)
        '
        'PictureBox英语资知点zksj
        '
        Me.PictureBox英语资知点zksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点zksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点zksj.Location = New System.Drawing.Point(458, 5)
        Me.PictureBox英语资知点zksj.Name = "PictureBox英语资知点zksj"
        Me.PictureBox英语资知点zksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点zksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点zksj.TabIndex = 121
        Me.PictureBox英语资知点zksj.TabStop = False
        UltraToolTipInfo464.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span>"
        UltraToolTipInfo464.ToolTipTitle = "中考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点zksj, UltraToolTipInfo464)
        '
        'PictureBox数学资知点zksj
        '
        Me.PictureBox数学资知点zksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点zksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点zksj.Location = New System.Drawing.Point(533, 5)
        Me.PictureBox数学资知点zksj.Name = "PictureBox数学资知点zksj"
        Me.PictureBox数学资知点zksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点zksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点zksj.TabIndex = 120
        Me.PictureBox数学资知点zksj.TabStop = False
        UltraToolTipInfo465.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo465.ToolTipTitle = "中考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点zksj, UltraToolTipInfo465)
        '
        'PictureBox语文资知点zksj
        '
        Me.PictureBox语文资知点zksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点zksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点zksj.Location = New System.Drawing.Point(608, 5)
        Me.PictureBox语文资知点zksj.Name = "PictureBox语文资知点zksj"
        Me.PictureBox语文资知点zksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点zksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点zksj.TabIndex = 119
        Me.PictureBox语文资知点zksj.TabStop = False
        UltraToolTipInfo466.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo466.ToolTipTitle = "中考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点zksj, UltraToolTipInfo466)
        '
        'UltraTilePanel40
        '
        Me.UltraTilePanel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel40.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel40.Name = "UltraTilePanel40"
        Me.UltraTilePanel40.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel40.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel40.TabIndex = 0
        Me.UltraTilePanel40.Tiles.Add(Me.UltraTile45)
        '
        'UltraTile45
        '
        Me.UltraTile45.Caption = "最新知知点"
        Me.UltraTile45.Control = Me.UltraGrid4
        Me.UltraTile45.Controls.Add(Me.UltraGrid4)
        Me.UltraTile45.Name = "UltraTile45"
        Me.UltraTile45.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile45.TabIndex = 0
        '
        'UltraGrid4
        '
        Appearance88.BackColor = System.Drawing.SystemColors.Window
        Appearance88.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid4.DisplayLayout.Appearance = Appearance88
        Me.UltraGrid4.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid4.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance89.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance89.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance89.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance89.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid4.DisplayLayout.GroupByBox.Appearance = Appearance89
        Appearance90.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid4.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance90
        Me.UltraGrid4.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance91.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance91.BackColor2 = System.Drawing.SystemColors.Control
        Appearance91.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance91.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid4.DisplayLayout.GroupByBox.PromptAppearance = Appearance91
        Appearance92.BackColor = System.Drawing.SystemColors.Window
        Appearance92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid4.DisplayLayout.Override.ActiveCellAppearance = Appearance92
        Appearance99.BackColor = System.Drawing.SystemColors.Highlight
        Appearance99.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid4.DisplayLayout.Override.ActiveRowAppearance = Appearance99
        Me.UltraGrid4.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid4.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid4.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid4.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid4.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance100.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid4.DisplayLayout.Override.CardAreaAppearance = Appearance100
        Appearance101.BorderColor = System.Drawing.Color.Silver
        Appearance101.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid4.DisplayLayout.Override.CellAppearance = Appearance101
        Me.UltraGrid4.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid4.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid4.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance102.BackColor = System.Drawing.SystemColors.Control
        Appearance102.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance102.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance102.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance102.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid4.DisplayLayout.Override.GroupByRowAppearance = Appearance102
        Appearance103.TextHAlignAsString = "Left"
        Me.UltraGrid4.DisplayLayout.Override.HeaderAppearance = Appearance103
        Me.UltraGrid4.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid4.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance104.BackColor = System.Drawing.SystemColors.Window
        Appearance104.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid4.DisplayLayout.Override.RowAppearance = Appearance104
        Me.UltraGrid4.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid4.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance105.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid4.DisplayLayout.Override.TemplateAddRowAppearance = Appearance105
        Me.UltraGrid4.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid4.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid4.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid4.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid4.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid4.Name = "UltraGrid4"
        Me.UltraGrid4.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid4.TabIndex = 0
        Me.UltraGrid4.Text = "UltraGrid1"
        Me.UltraTabPageControl12.Controls.Add(Me.SplitContainer16)
        Me.UltraTabPageControl12.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl12.Name = "UltraTabPageControl12"
        Me.UltraTabPageControl12.Size = New System.Drawing.Size(749, 666)
        '
        'SplitContainer16
        '
        Me.SplitContainer16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer16.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer16.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer16.Name = "SplitContainer16"
        Me.SplitContainer16.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer16.Panel1
        '
        Me.SplitContainer16.Panel1.Controls.Add(Me.UltraTilePanel31)
        '
        'SplitContainer16.Panel2
        '
        Me.SplitContainer16.Panel2.Controls.Add(Me.UltraTilePanel32)
        Me.SplitContainer16.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer16.SplitterDistance = 215
        Me.SplitContainer16.TabIndex = 131
        '
        'UltraTilePanel31
        '
        Me.UltraTilePanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel31.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel31.Name = "UltraTilePanel31"
        Me.UltraTilePanel31.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel31.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel31.TabIndex = 0
        Me.UltraTilePanel31.Tiles.Add(Me.UltraTile36)
        '
        'UltraTile36
        '
        Me.UltraTile36.Caption = "科目"
        Me.UltraTile36.Control = Me.UltraGroupBox高一
        Me.UltraTile36.Controls.Add(Me.UltraGroupBox高一)
        Me.UltraTile36.Name = "UltraTile36"
        Me.UltraTile36.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile36.TabIndex = 0
        '
        'UltraGroupBox高一
        '
        Me.UltraGroupBox高一.Controls.Add(Me.PictureBox地理资知点G1)
        Me.UltraGroupBox高一.Controls.Add(Me.PictureBox生物资知点G1)
        Me.UltraGroupBox高一.Controls.Add(Me.PictureBox历史资知点G1)
        Me.UltraGroupBox高一.Controls.Add(Me.PictureBox化学资知点G1)
        Me.UltraGroupBox高一.Controls.Add(Me.PictureBox物理资知点G1)
        Me.UltraGroupBox高一.Controls.Add(Me.PictureBox政治资知点G1)
        Me.UltraGroupBox高一.Controls.Add(Me.PictureBox英语资知点G1)
        Me.UltraGroupBox高一.Controls.Add(Me.PictureBox数学资知点G1)
        Me.UltraGroupBox高一.Controls.Add(Me.PictureBox语文资知点G1)
        Me.UltraGroupBox高一.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox高一.Name = "UltraGroupBox高一"
        Me.UltraGroupBox高一.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox高一.TabIndex = 0
        Me.UltraGroupBox高一.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'PictureBox地理资知点G1
        '
        Me.PictureBox地理资知点G1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox地理资知点G1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox地理资知点G1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox地理资知点G1.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox地理资知点G1.Name = "PictureBox地理资知点G1"
        Me.PictureBox地理资知点G1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox地理资知点G1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox地理资知点G1.TabIndex = 107
        Me.PictureBox地理资知点G1.TabStop = False
        UltraToolTipInfo468.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">地理</span>"
        UltraToolTipInfo468.ToolTipTitle = "高一"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox地理资知点G1, UltraToolTipInfo468)
        '
        'PictureBox生物资知点G1
        '
        Me.PictureBox生物资知点G1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox生物资知点G1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox生物资知点G1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox生物资知点G1.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox生物资知点G1.Name = "PictureBox生物资知点G1"
        Me.PictureBox生物资知点G1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox生物资知点G1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox生物资知点G1.TabIndex = 106
        Me.PictureBox生物资知点G1.TabStop = False
        UltraToolTipInfo469.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">生物</span>"
        UltraToolTipInfo469.ToolTipTitle = "高一"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox生物资知点G1, UltraToolTipInfo469)
        '
        'PictureBox历史资知点G1
        '
        Me.PictureBox历史资知点G1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox历史资知点G1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox历史资知点G1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox历史资知点G1.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox历史资知点G1.Name = "PictureBox历史资知点G1"
        Me.PictureBox历史资知点G1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox历史资知点G1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox历史资知点G1.TabIndex = 105
        Me.PictureBox历史资知点G1.TabStop = False
        UltraToolTipInfo470.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">历史</span>"
        UltraToolTipInfo470.ToolTipTitle = "高一"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox历史资知点G1, UltraToolTipInfo470)
        '
        'PictureBox化学资知点G1
        '
        Me.PictureBox化学资知点G1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox化学资知点G1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox化学资知点G1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox化学资知点G1.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox化学资知点G1.Name = "PictureBox化学资知点G1"
        Me.PictureBox化学资知点G1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox化学资知点G1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox化学资知点G1.TabIndex = 104
        Me.PictureBox化学资知点G1.TabStop = False
        UltraToolTipInfo471.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">化学</span>"
        UltraToolTipInfo471.ToolTipTitle = "高一"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox化学资知点G1, UltraToolTipInfo471)
        '
        'PictureBox物理资知点G1
        '
        Me.PictureBox物理资知点G1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点G1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点G1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox物理资知点G1.Location = New System.Drawing.Point(308, 5)
        Me.PictureBox物理资知点G1.Name = "PictureBox物理资知点G1"
        Me.PictureBox物理资知点G1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点G1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点G1.TabIndex = 103
        Me.PictureBox物理资知点G1.TabStop = False
        UltraToolTipInfo472.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span>"
        UltraToolTipInfo472.ToolTipTitle = "高一"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点G1, UltraToolTipInfo472)
        '
        'PictureBox政治资知点G1
        '
        Me.PictureBox政治资知点G1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox政治资知点G1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox政治资知点G1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox政治资知点G1.Location = New System.Drawing.Point(383, 5)
        Me.PictureBox政治资知点G1.Name = "PictureBox政治资知点G1"
        Me.PictureBox政治资知点G1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox政治资知点G1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox政治资知点G1.TabIndex = 102
        Me.PictureBox政治资知点G1.TabStop = False
        UltraToolTipInfo473.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">政治</span>"
        UltraToolTipInfo473.ToolTipTitle = "高一"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox政治资知点G1, UltraToolTipInfo473)
        '
        'PictureBox英语资知点G1
        '
        Me.PictureBox英语资知点G1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点G1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点G1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox英语资知点G1.Location = New System.Drawing.Point(458, 5)
        Me.PictureBox英语资知点G1.Name = "PictureBox英语资知点G1"
        Me.PictureBox英语资知点G1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点G1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点G1.TabIndex = 101
        Me.PictureBox英语资知点G1.TabStop = False
        UltraToolTipInfo474.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span>"
        UltraToolTipInfo474.ToolTipTitle = "高一"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点G1, UltraToolTipInfo474)
        '
        'PictureBox数学资知点G1
        '
        Me.PictureBox数学资知点G1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点G1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点G1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox数学资知点G1.Location = New System.Drawing.Point(533, 5)
        Me.PictureBox数学资知点G1.Name = "PictureBox数学资知点G1"
        Me.PictureBox数学资知点G1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点G1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点G1.TabIndex = 100
        Me.PictureBox数学资知点G1.TabStop = False
        UltraToolTipInfo475.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo475.ToolTipTitle = "高一"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点G1, UltraToolTipInfo475)
        '
        'PictureBox语文资知点G1
        '
        Me.PictureBox语文资知点G1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点G1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点G1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox语文资知点G1.Location = New System.Drawing.Point(608, 5)
        Me.PictureBox语文资知点G1.Name = "PictureBox语文资知点G1"
        Me.PictureBox语文资知点G1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点G1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点G1.TabIndex = 99
        Me.PictureBox语文资知点G1.TabStop = False
        UltraToolTipInfo476.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo476.ToolTipTitle = "高一"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点G1, UltraToolTipInfo476)
        '
        'UltraTilePanel32
        '
        Me.UltraTilePanel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel32.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel32.Name = "UltraTilePanel32"
        Me.UltraTilePanel32.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel32.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel32.TabIndex = 0
        Me.UltraTilePanel32.Tiles.Add(Me.UltraTile37)
        '
        'UltraTile37
        '
        Me.UltraTile37.Caption = "最新知知点"
        Me.UltraTile37.Control = Me.UltraGrid高一
        Me.UltraTile37.Controls.Add(Me.UltraGrid高一)
        Me.UltraTile37.Name = "UltraTile37"
        Me.UltraTile37.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile37.TabIndex = 0
        '
        'UltraGrid高一
        '
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid高一.DisplayLayout.Appearance = Appearance1
        Me.UltraGrid高一.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid高一.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance4.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid高一.DisplayLayout.GroupByBox.Appearance = Appearance4
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid高一.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance6
        Me.UltraGrid高一.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance7.BackColor2 = System.Drawing.SystemColors.Control
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid高一.DisplayLayout.GroupByBox.PromptAppearance = Appearance7
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid高一.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance8.BackColor = System.Drawing.SystemColors.Highlight
        Appearance8.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid高一.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Me.UltraGrid高一.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid高一.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid高一.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid高一.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid高一.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid高一.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Appearance10.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid高一.DisplayLayout.Override.CellAppearance = Appearance10
        Me.UltraGrid高一.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid高一.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid高一.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance11.BackColor = System.Drawing.SystemColors.Control
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid高一.DisplayLayout.Override.GroupByRowAppearance = Appearance11
        Appearance12.TextHAlignAsString = "Left"
        Me.UltraGrid高一.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.UltraGrid高一.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid高一.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Appearance3.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid高一.DisplayLayout.Override.RowAppearance = Appearance3
        Me.UltraGrid高一.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid高一.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid高一.DisplayLayout.Override.TemplateAddRowAppearance = Appearance9
        Me.UltraGrid高一.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid高一.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid高一.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid高一.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid高一.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid高一.Name = "UltraGrid高一"
        Me.UltraGrid高一.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid高一.TabIndex = 0
        Me.UltraGrid高一.Text = "UltraGrid1"
        Me.UltraTabPageControl13.Controls.Add(Me.SplitContainer4)
        Me.UltraTabPageControl13.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl13.Name = "UltraTabPageControl13"
        Me.UltraTabPageControl13.Size = New System.Drawing.Size(749, 666)
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
    End Sub
End Class
