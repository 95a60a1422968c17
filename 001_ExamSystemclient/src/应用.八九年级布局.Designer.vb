Partial Class 应用
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "七年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "七年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "七年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "七年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo11 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "七年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo12 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "七年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo13 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "七年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo14 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "七年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo15 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "八年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo16 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "八年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo17 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "八年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo18 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "八年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo19 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "八年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo20 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "八年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo21 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "八年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo22 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "八年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo23 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "八年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo24 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "九年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo25 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "九年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo26 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "九年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo27 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "九年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo28 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "九年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo29 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "九年级", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo7.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span>"
        UltraToolTipInfo7.ToolTipTitle = "七年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点c1, UltraToolTipInfo7)
        Me.PictureBox地理资知点c1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox地理资知点c1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox地理资知点c1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox地理资知点c1.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox地理资知点c1.Name = "PictureBox地理资知点c1"
        Me.PictureBox地理资知点c1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox地理资知点c1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox地理资知点c1.TabIndex = 103
        Me.PictureBox地理资知点c1.TabStop = False
        UltraToolTipInfo8.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">地理</span>"
        UltraToolTipInfo8.ToolTipTitle = "七年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox地理资知点c1, UltraToolTipInfo8)
        Me.PictureBox生物资知点c1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox生物资知点c1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox生物资知点c1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox生物资知点c1.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox生物资知点c1.Name = "PictureBox生物资知点c1"
        Me.PictureBox生物资知点c1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox生物资知点c1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox生物资知点c1.TabIndex = 102
        Me.PictureBox生物资知点c1.TabStop = False
        UltraToolTipInfo9.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">生物</span>"
        UltraToolTipInfo9.ToolTipTitle = "七年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox生物资知点c1, UltraToolTipInfo9)
        Me.PictureBox历史资知点c1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox历史资知点c1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox历史资知点c1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox历史资知点c1.Location = New System.Drawing.Point(308, 5)
        Me.PictureBox历史资知点c1.Name = "PictureBox历史资知点c1"
        Me.PictureBox历史资知点c1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox历史资知点c1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox历史资知点c1.TabIndex = 101
        Me.PictureBox历史资知点c1.TabStop = False
        UltraToolTipInfo10.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">历史</span>"
        UltraToolTipInfo10.ToolTipTitle = "七年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox历史资知点c1, UltraToolTipInfo10)
        Me.PictureBox政治资知点C1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox政治资知点C1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox政治资知点C1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox政治资知点C1.Location = New System.Drawing.Point(383, 5)
        Me.PictureBox政治资知点C1.Name = "PictureBox政治资知点C1"
        Me.PictureBox政治资知点C1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox政治资知点C1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox政治资知点C1.TabIndex = 100
        Me.PictureBox政治资知点C1.TabStop = False
        UltraToolTipInfo11.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">政治</span>"
        UltraToolTipInfo11.ToolTipTitle = "七年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox政治资知点C1, UltraToolTipInfo11)
        Me.PictureBox英语资知点c1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点c1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点c1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox英语资知点c1.Location = New System.Drawing.Point(458, 5)
        Me.PictureBox英语资知点c1.Name = "PictureBox英语资知点c1"
        Me.PictureBox英语资知点c1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点c1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点c1.TabIndex = 99
        Me.PictureBox英语资知点c1.TabStop = False
        UltraToolTipInfo12.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span>"
        UltraToolTipInfo12.ToolTipTitle = "七年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点c1, UltraToolTipInfo12)
        Me.PictureBox数学资知点c1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点c1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点c1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox数学资知点c1.Location = New System.Drawing.Point(533, 5)
        Me.PictureBox数学资知点c1.Name = "PictureBox数学资知点c1"
        Me.PictureBox数学资知点c1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点c1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点c1.TabIndex = 98
        Me.PictureBox数学资知点c1.TabStop = False
        UltraToolTipInfo13.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo13.ToolTipTitle = "七年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点c1, UltraToolTipInfo13)
        Me.PictureBox语文资知点c1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点c1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点c1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox语文资知点c1.Location = New System.Drawing.Point(608, 5)
        Me.PictureBox语文资知点c1.Name = "PictureBox语文资知点c1"
        Me.PictureBox语文资知点c1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点c1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点c1.TabIndex = 97
        Me.PictureBox语文资知点c1.TabStop = False
        UltraToolTipInfo14.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo14.ToolTipTitle = "七年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点c1, UltraToolTipInfo14)
        '
        'UltraTilePanel24
        '
        Me.UltraTilePanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel24.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel24.Name = "UltraTilePanel24"
        Me.UltraTilePanel24.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel24.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel24.TabIndex = 0
        Me.UltraTilePanel24.Tiles.Add(Me.UltraTile26)
        '
        'UltraTile26
        '
        Me.UltraTile26.Caption = "最新知知点"
        Me.UltraTile26.Control = Me.UltraGrid七年级
        Me.UltraTile26.Controls.Add(Me.UltraGrid七年级)
        Me.UltraTile26.Name = "UltraTile26"
        Me.UltraTile26.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile26.TabIndex = 0
        '
        'UltraGrid七年级
        '
        appearance.BackColor = System.Drawing.SystemColors.Window
        appearance.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid七年级.DisplayLayout.Appearance = appearance
        Me.UltraGrid七年级.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid七年级.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance1.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid七年级.DisplayLayout.GroupByBox.Appearance = Appearance1
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid七年级.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance2
        Me.UltraGrid七年级.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance3.BackColor2 = System.Drawing.SystemColors.Control
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid七年级.DisplayLayout.GroupByBox.PromptAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid七年级.DisplayLayout.Override.ActiveCellAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.SystemColors.Highlight
        Appearance5.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid七年级.DisplayLayout.Override.ActiveRowAppearance = Appearance5
        Me.UltraGrid七年级.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraGrid七年级.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid七年级.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid七年级.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid七年级.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid七年级.DisplayLayout.Override.CardAreaAppearance = Appearance6
        Appearance7.BorderColor = System.Drawing.Color.Silver
        Appearance7.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid七年级.DisplayLayout.Override.CellAppearance = Appearance7
        Me.UltraGrid七年级.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid七年级.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid七年级.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance8.BackColor = System.Drawing.SystemColors.Control
        Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance8.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid七年级.DisplayLayout.Override.GroupByRowAppearance = Appearance8
        Appearance9.TextHAlignAsString = "Left"
        Me.UltraGrid七年级.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.UltraGrid七年级.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid七年级.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid七年级.DisplayLayout.Override.RowAppearance = Appearance10
        Me.UltraGrid七年级.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid七年级.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid七年级.DisplayLayout.Override.TemplateAddRowAppearance = Appearance11
        Me.UltraGrid七年级.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid七年级.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid七年级.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid七年级.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid七年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid七年级.Name = "UltraGrid七年级"
        Me.UltraGrid七年级.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid七年级.TabIndex = 0
        Me.UltraGrid七年级.Text = "UltraGrid1"
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Controls.Add(Me.SplitContainer13)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(749, 666)
        '
        'SplitContainer13
        '
        Me.SplitContainer13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer13.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer13.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer13.Name = "SplitContainer13"
        Me.SplitContainer13.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer13.Panel1
        '
        Me.SplitContainer13.Panel1.Controls.Add(Me.UltraTilePanel25)
        '
        'SplitContainer13.Panel2
        '
        Me.SplitContainer13.Panel2.Controls.Add(Me.UltraTilePanel26)
        Me.SplitContainer13.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer13.SplitterDistance = 215
        Me.SplitContainer13.TabIndex = 128
        '
        'UltraTilePanel25
        '
        Me.UltraTilePanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel25.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel25.Name = "UltraTilePanel25"
        Me.UltraTilePanel25.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel25.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel25.TabIndex = 0
        Me.UltraTilePanel25.Tiles.Add(Me.UltraTile28)
        '
        'UltraTile28
        '
        Me.UltraTile28.Caption = "科目"
        Me.UltraTile28.Control = Me.UltraGroupBox八年级
        Me.UltraTile28.Controls.Add(Me.UltraGroupBox八年级)
        Me.UltraTile28.Name = "UltraTile28"
        Me.UltraTile28.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile28.TabIndex = 0
        '
        'UltraGroupBox八年级
        '
        Me.UltraGroupBox八年级.Controls.Add(Me.PictureBox地理资知点c2)
        Me.UltraGroupBox八年级.Controls.Add(Me.PictureBox生物资知点c2)
        Me.UltraGroupBox八年级.Controls.Add(Me.PictureBox历史资知点c2)
        Me.UltraGroupBox八年级.Controls.Add(Me.PictureBox化学资知点c2)
        Me.UltraGroupBox八年级.Controls.Add(Me.PictureBox物理资知点c2)
        Me.UltraGroupBox八年级.Controls.Add(Me.PictureBox政治资知点C2)
        Me.UltraGroupBox八年级.Controls.Add(Me.PictureBox英语资知点c2)
        Me.UltraGroupBox八年级.Controls.Add(Me.PictureBox数学资知点c2)
        Me.UltraGroupBox八年级.Controls.Add(Me.PictureBox语文资知点c2)
        Me.UltraGroupBox八年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox八年级.Name = "UltraGroupBox八年级"
        Me.UltraGroupBox八年级.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox八年级.TabIndex = 0
        Me.UltraGroupBox八年级.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2000
        '
        'PictureBox地理资知点c2
        '
        Me.PictureBox地理资知点c2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox地理资知点c2.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox地理资知点c2.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox地理资知点c2.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox地理资知点c2.Name = "PictureBox地理资知点c2"
        Me.PictureBox地理资知点c2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox地理资知点c2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox地理资知点c2.TabIndex = 107
        Me.PictureBox地理资知点c2.TabStop = False
        UltraToolTipInfo15.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">地理</span>"
        UltraToolTipInfo15.ToolTipTitle = "八年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox地理资知点c2, UltraToolTipInfo15)
        Me.PictureBox生物资知点c2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox生物资知点c2.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox生物资知点c2.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox生物资知点c2.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox生物资知点c2.Name = "PictureBox生物资知点c2"
        Me.PictureBox生物资知点c2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox生物资知点c2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox生物资知点c2.TabIndex = 106
        Me.PictureBox生物资知点c2.TabStop = False
        UltraToolTipInfo16.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">生物</span>"
        UltraToolTipInfo16.ToolTipTitle = "八年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox生物资知点c2, UltraToolTipInfo16)
        Me.PictureBox历史资知点c2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox历史资知点c2.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox历史资知点c2.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox历史资知点c2.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox历史资知点c2.Name = "PictureBox历史资知点c2"
        Me.PictureBox历史资知点c2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox历史资知点c2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox历史资知点c2.TabIndex = 105
        Me.PictureBox历史资知点c2.TabStop = False
        UltraToolTipInfo17.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">历史</span>"
        UltraToolTipInfo17.ToolTipTitle = "八年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox历史资知点c2, UltraToolTipInfo17)
        Me.PictureBox化学资知点c2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox化学资知点c2.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox化学资知点c2.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox化学资知点c2.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox化学资知点c2.Name = "PictureBox化学资知点c2"
        Me.PictureBox化学资知点c2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox化学资知点c2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox化学资知点c2.TabIndex = 104
        Me.PictureBox化学资知点c2.TabStop = False
        UltraToolTipInfo18.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">化学</span>"
        UltraToolTipInfo18.ToolTipTitle = "八年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox化学资知点c2, UltraToolTipInfo18)
        Me.PictureBox物理资知点c2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点c2.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点c2.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox物理资知点c2.Location = New System.Drawing.Point(308, 5)
        Me.PictureBox物理资知点c2.Name = "PictureBox物理资知点c2"
        Me.PictureBox物理资知点c2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点c2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点c2.TabIndex = 103
        Me.PictureBox物理资知点c2.TabStop = False
        UltraToolTipInfo19.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span>"
        UltraToolTipInfo19.ToolTipTitle = "八年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点c2, UltraToolTipInfo19)
        Me.PictureBox政治资知点C2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox政治资知点C2.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox政治资知点C2.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox政治资知点C2.Location = New System.Drawing.Point(383, 5)
        Me.PictureBox政治资知点C2.Name = "PictureBox政治资知点C2"
        Me.PictureBox政治资知点C2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox政治资知点C2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox政治资知点C2.TabIndex = 102
        Me.PictureBox政治资知点C2.TabStop = False
        UltraToolTipInfo20.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">政治</span>"
        UltraToolTipInfo20.ToolTipTitle = "八年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox政治资知点C2, UltraToolTipInfo20)
        Me.PictureBox英语资知点c2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点c2.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点c2.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox英语资知点c2.Location = New System.Drawing.Point(458, 5)
        Me.PictureBox英语资知点c2.Name = "PictureBox英语资知点c2"
        Me.PictureBox英语资知点c2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点c2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点c2.TabIndex = 101
        Me.PictureBox英语资知点c2.TabStop = False
        UltraToolTipInfo21.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span>"
        UltraToolTipInfo21.ToolTipTitle = "八年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点c2, UltraToolTipInfo21)
        Me.PictureBox数学资知点c2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点c2.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点c2.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox数学资知点c2.Location = New System.Drawing.Point(533, 5)
        Me.PictureBox数学资知点c2.Name = "PictureBox数学资知点c2"
        Me.PictureBox数学资知点c2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点c2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点c2.TabIndex = 100
        Me.PictureBox数学资知点c2.TabStop = False
        UltraToolTipInfo22.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo22.ToolTipTitle = "八年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点c2, UltraToolTipInfo22)
        Me.PictureBox语文资知点c2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点c2.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点c2.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox语文资知点c2.Location = New System.Drawing.Point(608, 5)
        Me.PictureBox语文资知点c2.Name = "PictureBox语文资知点c2"
        Me.PictureBox语文资知点c2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点c2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点c2.TabIndex = 99
        Me.PictureBox语文资知点c2.TabStop = False
        UltraToolTipInfo23.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo23.ToolTipTitle = "八年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点c2, UltraToolTipInfo23)
        '
        'UltraTilePanel26
        '
        Me.UltraTilePanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel26.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel26.Name = "UltraTilePanel26"
        Me.UltraTilePanel26.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel26.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel26.TabIndex = 0
        Me.UltraTilePanel26.Tiles.Add(Me.UltraTile29)
        '
        'UltraTile29
        '
        Me.UltraTile29.Caption = "最新知知点"
        Me.UltraTile29.Control = Me.UltraGrid八年级
        Me.UltraTile29.Controls.Add(Me.UltraGrid八年级)
        Me.UltraTile29.Name = "UltraTile29"
        Me.UltraTile29.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile29.TabIndex = 0
        '
        'UltraGrid八年级
        '
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid八年级.DisplayLayout.Appearance = Appearance12
        Me.UltraGrid八年级.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid八年级.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid八年级.DisplayLayout.GroupByBox.Appearance = Appearance13
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid八年级.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance14
        Me.UltraGrid八年级.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance15.BackColor2 = System.Drawing.SystemColors.Control
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid八年级.DisplayLayout.GroupByBox.PromptAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid八年级.DisplayLayout.Override.ActiveCellAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.SystemColors.Highlight
        Appearance17.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid八年级.DisplayLayout.Override.ActiveRowAppearance = Appearance17
        Me.UltraGrid八年级.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraGrid八年级.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid八年级.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid八年级.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid八年级.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid八年级.DisplayLayout.Override.CardAreaAppearance = Appearance18
        Appearance19.BorderColor = System.Drawing.Color.Silver
        Appearance19.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid八年级.DisplayLayout.Override.CellAppearance = Appearance19
        Me.UltraGrid八年级.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid八年级.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid八年级.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance20.BackColor = System.Drawing.SystemColors.Control
        Appearance20.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance20.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance20.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid八年级.DisplayLayout.Override.GroupByRowAppearance = Appearance20
        Appearance21.TextHAlignAsString = "Left"
        Me.UltraGrid八年级.DisplayLayout.Override.HeaderAppearance = Appearance21
        Me.UltraGrid八年级.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid八年级.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid八年级.DisplayLayout.Override.RowAppearance = Appearance22
        Me.UltraGrid八年级.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid八年级.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid八年级.DisplayLayout.Override.TemplateAddRowAppearance = Appearance23
        Me.UltraGrid八年级.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid八年级.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid八年级.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid八年级.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid八年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid八年级.Name = "UltraGrid八年级"
        Me.UltraGrid八年级.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid八年级.TabIndex = 0
        Me.UltraGrid八年级.Text = "UltraGrid1"
        '
        'UltraTabPageControl9
        '
        Me.UltraTabPageControl9.Controls.Add(Me.SplitContainer14)
        Me.UltraTabPageControl9.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl9.Name = "UltraTabPageControl9"
        Me.UltraTabPageControl9.Size = New System.Drawing.Size(749, 666)
        '
        'SplitContainer14
        '
        Me.SplitContainer14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer14.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer14.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer14.Name = "SplitContainer14"
        Me.SplitContainer14.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer14.Panel1
        '
        Me.SplitContainer14.Panel1.Controls.Add(Me.UltraTilePanel27)
        '
        'SplitContainer14.Panel2
        '
        Me.SplitContainer14.Panel2.Controls.Add(Me.UltraTilePanel28)
        Me.SplitContainer14.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer14.SplitterDistance = 215
        Me.SplitContainer14.TabIndex = 129
        '
        'UltraTilePanel27
        '
        Me.UltraTilePanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel27.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel27.Name = "UltraTilePanel27"
        Me.UltraTilePanel27.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel27.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel27.TabIndex = 0
        Me.UltraTilePanel27.Tiles.Add(Me.UltraTile30)
        '
        'UltraTile30
        '
        Me.UltraTile30.Caption = "科目"
        Me.UltraTile30.Control = Me.UltraGroupBox九年级
        Me.UltraTile30.Controls.Add(Me.UltraGroupBox九年级)
        Me.UltraTile30.Name = "UltraTile30"
        Me.UltraTile30.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile30.TabIndex = 0
        '
        'UltraGroupBox九年级
        '
        Me.UltraGroupBox九年级.Controls.Add(Me.PictureBox地理资知点c3)
        Me.UltraGroupBox九年级.Controls.Add(Me.PictureBox生物资知点c3)
        Me.UltraGroupBox九年级.Controls.Add(Me.PictureBox历史资知点c3)
        Me.UltraGroupBox九年级.Controls.Add(Me.PictureBox化学资知点c3)
        Me.UltraGroupBox九年级.Controls.Add(Me.PictureBox物理资知点c3)
        Me.UltraGroupBox九年级.Controls.Add(Me.PictureBox政治资知点C3)
        Me.UltraGroupBox九年级.Controls.Add(Me.PictureBox英语资知点c3)
        Me.UltraGroupBox九年级.Controls.Add(Me.PictureBox数学资知点c3)
        Me.UltraGroupBox九年级.Controls.Add(Me.PictureBox语文资知点c3)
        Me.UltraGroupBox九年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox九年级.Name = "UltraGroupBox九年级"
        Me.UltraGroupBox九年级.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox九年级.TabIndex = 0
        Me.UltraGroupBox九年级.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2000
        '
        'PictureBox地理资知点c3
        '
        Me.PictureBox地理资知点c3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox地理资知点c3.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox地理资知点c3.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox地理资知点c3.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox地理资知点c3.Name = "PictureBox地理资知点c3"
        Me.PictureBox地理资知点c3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox地理资知点c3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox地理资知点c3.TabIndex = 109
        Me.PictureBox地理资知点c3.TabStop = False
        UltraToolTipInfo24.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">地理</span>"
        UltraToolTipInfo24.ToolTipTitle = "九年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox地理资知点c3, UltraToolTipInfo24)
        Me.PictureBox生物资知点c3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox生物资知点c3.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox生物资知点c3.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox生物资知点c3.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox生物资知点c3.Name = "PictureBox生物资知点c3"
        Me.PictureBox生物资知点c3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox生物资知点c3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox生物资知点c3.TabIndex = 108
        Me.PictureBox生物资知点c3.TabStop = False
        UltraToolTipInfo25.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">生物</span>"
        UltraToolTipInfo25.ToolTipTitle = "九年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox生物资知点c3, UltraToolTipInfo25)
        Me.PictureBox历史资知点c3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox历史资知点c3.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox历史资知点c3.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox历史资知点c3.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox历史资知点c3.Name = "PictureBox历史资知点c3"
        Me.PictureBox历史资知点c3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox历史资知点c3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox历史资知点c3.TabIndex = 107
        Me.PictureBox历史资知点c3.TabStop = False
        UltraToolTipInfo26.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">历史</span>"
        UltraToolTipInfo26.ToolTipTitle = "九年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox历史资知点c3, UltraToolTipInfo26)
        Me.PictureBox化学资知点c3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox化学资知点c3.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox化学资知点c3.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox化学资知点c3.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox化学资知点c3.Name = "PictureBox化学资知点c3"
        Me.PictureBox化学资知点c3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox化学资知点c3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox化学资知点c3.TabIndex = 106
        Me.PictureBox化学资知点c3.TabStop = False
        UltraToolTipInfo27.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">化学</span>"
        UltraToolTipInfo27.ToolTipTitle = "九年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox化学资知点c3, UltraToolTipInfo27)
        Me.PictureBox物理资知点c3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点c3.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点c3.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox物理资知点c3.Location = New System.Drawing.Point(308, 5)
        Me.PictureBox物理资知点c3.Name = "PictureBox物理资知点c3"
        Me.PictureBox物理资知点c3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点c3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点c3.TabIndex = 105
        Me.PictureBox物理资知点c3.TabStop = False
        UltraToolTipInfo28.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span>"
        UltraToolTipInfo28.ToolTipTitle = "九年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点c3, UltraToolTipInfo28)
        Me.PictureBox政治资知点C3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox政治资知点C3.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox政治资知点C3.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox政治资知点C3.Location = New System.Drawing.Point(383, 5)
        Me.PictureBox政治资知点C3.Name = "PictureBox政治资知点C3"
        Me.PictureBox政治资知点C3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox政治资知点C3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox政治资知点C3.TabIndex = 104
        Me.PictureBox政治资知点C3.TabStop = False
        UltraToolTipInfo29.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">政治</span>"
        UltraToolTipInfo29.ToolTipTitle = "九年级"
        UltraToolTipManager1.SetUltraToolTip(Me.PictureBox政治资知点C3, UltraToolTipInfo29)
        Me.PictureBox英语资知点c3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点c3.Image = My.Resources.Resources.我要测试Leave

    End Sub

End Class
