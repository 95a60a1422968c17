Partial Class 应用
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "四年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance25 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance26 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance27 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance28 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance29 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance30 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance31 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance32 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance33 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance34 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance35 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance36 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "五年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "五年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "五年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "五年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "五年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance37 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance38 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance39 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance1 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance2 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance3 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance4 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance5 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance6 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance7 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance8 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance40 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "六年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "六年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "六年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "六年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo11 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "六年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance9 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance10 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance11 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance12 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance13 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance14 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance15 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance16 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance17 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance18 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance19 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim Appearance20 As Infragistics.Win.[Appearance] = New Infragistics.Win.[Appearance]
        Dim UltraToolTipInfo12 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "七年级", Infragistics.Win.DefaultableBoolean.[Default])
        Me.PictureBox语文资知点x4.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox语文资知点x4.Name = "PictureBox语文资知点x4"
        Me.PictureBox语文资知点x4.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点x4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点x4.TabIndex = 133
        Me.PictureBox语文资知点x4.TabStop = False
        UltraToolTipInfo1.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo1.ToolTipTitle = "四年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点x4, UltraToolTipInfo1)
        Me.UltraTilePanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel16.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel16.Name = "UltraTilePanel16"
        Me.UltraTilePanel16.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel16.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel16.TabIndex = 0
        Me.UltraTilePanel16.Tiles.Add(Me.UltraTile17)
        Me.UltraTile17.Caption = "最新知知点"
        Me.UltraTile17.Control = Me.UltraGrid四年级
        Me.UltraTile17.Controls.Add(Me.UltraGrid四年级)
        Me.UltraTile17.Name = "UltraTile17"
        Me.UltraTile17.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile17.TabIndex = 0
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid四年级.DisplayLayout.Appearance = Appearance25
        Me.UltraGrid四年级.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid四年级.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance26.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid四年级.DisplayLayout.GroupByBox.Appearance = Appearance26
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid四年级.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance27
        Me.UltraGrid四年级.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance28.BackColor2 = System.Drawing.SystemColors.Control
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Elevated
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid四年级.DisplayLayout.GroupByBox.PromptAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid四年级.DisplayLayout.Override.ActiveCellAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.SystemColors.Highlight
        Appearance30.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid四年级.DisplayLayout.Override.ActiveRowAppearance = Appearance30
        Me.UltraGrid四年级.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid四年级.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid四年级.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid四年级.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid四年级.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid四年级.DisplayLayout.Override.CardAreaAppearance = Appearance31
        Appearance32.BorderColor = System.Drawing.Color.Silver
        Appearance32.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid四年级.DisplayLayout.Override.CellAppearance = Appearance32
        Me.UltraGrid四年级.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid四年级.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid四年级.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance33.BackColor = System.Drawing.SystemColors.Control
        Appearance33.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance33.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Elevated
        Appearance33.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid四年级.DisplayLayout.Override.GroupByRowAppearance = Appearance33
        Appearance34.TextHAlignAsString = "Left"
        Me.UltraGrid四年级.DisplayLayout.Override.HeaderAppearance = Appearance34
        Me.UltraGrid四年级.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid四年级.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid四年级.DisplayLayout.Override.RowAppearance = Appearance35
        Me.UltraGrid四年级.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid四年级.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance36.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid四年级.DisplayLayout.Override.TemplateAddRowAppearance = Appearance36
        Me.UltraGrid四年级.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid四年级.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid四年级.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid四年级.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid四年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid四年级.Name = "UltraGrid四年级"
        Me.UltraGrid四年级.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid四年级.TabIndex = 0
        Me.UltraGrid四年级.Text = "UltraGrid1"
        Me.UltraTabPageControl5.Controls.Add(Me.SplitContainer9)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer9.Name = "SplitContainer9"
        Me.SplitContainer9.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer9.Panel1.Controls.Add(Me.UltraTilePanel17)
        Me.SplitContainer9.Panel2.Controls.Add(Me.UltraTilePanel18)
        Me.SplitContainer9.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer9.SplitterDistance = 215
        Me.SplitContainer9.TabIndex = 124
        Me.UltraTilePanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel17.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel17.Name = "UltraTilePanel17"
        Me.UltraTilePanel17.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel17.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel17.TabIndex = 0
        Me.UltraTilePanel17.Tiles.Add(Me.UltraTile19)
        Me.UltraTile19.Caption = "科目"
        Me.UltraTile19.Control = Me.UltraGroupBox五年级
        Me.UltraTile19.Controls.Add(Me.UltraGroupBox五年级)
        Me.UltraTile19.Name = "UltraTile19"
        Me.UltraTile19.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile19.TabIndex = 0
        Me.UltraGroupBox五年级.Controls.Add(Me.PictureBox历史资知点X5)
        Me.UltraGroupBox五年级.Controls.Add(Me.PictureBox物理资知点X5)
        Me.UltraGroupBox五年级.Controls.Add(Me.PictureBox英语资知点x5)
        Me.UltraGroupBox五年级.Controls.Add(Me.PictureBox数学资知点x5)
        Me.UltraGroupBox五年级.Controls.Add(Me.PictureBox语文资知点x5)
        Me.UltraGroupBox五年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox五年级.Name = "UltraGroupBox五年级"
        Me.UltraGroupBox五年级.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox五年级.TabIndex = 0
        Me.UltraGroupBox五年级.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2000
        Me.PictureBox历史资知点X5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox历史资知点X5.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox历史资知点X5.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox历史资知点X5.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox历史资知点X5.Name = "PictureBox历史资知点X5"
        Me.PictureBox历史资知点X5.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox历史资知点X5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox历史资知点X5.TabIndex = 138
        Me.PictureBox历史资知点X5.TabStop = False
        UltraToolTipInfo2.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">历史</span>"
        UltraToolTipInfo2.ToolTipTitle = "五年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox历史资知点X5, UltraToolTipInfo2)
        Me.PictureBox物理资知点X5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点X5.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点X5.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox物理资知点X5.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox物理资知点X5.Name = "PictureBox物理资知点X5"
        Me.PictureBox物理资知点X5.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点X5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点X5.TabIndex = 137
        Me.PictureBox物理资知点X5.TabStop = False
        UltraToolTipInfo3.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span>"
        UltraToolTipInfo3.ToolTipTitle = "五年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点X5, UltraToolTipInfo3)
        Me.PictureBox英语资知点x5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点x5.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点x5.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox英语资知点x5.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox英语资知点x5.Name = "PictureBox英语资知点x5"
        Me.PictureBox英语资知点x5.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点x5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点x5.TabIndex = 119
        Me.PictureBox英语资知点x5.TabStop = False
        UltraToolTipInfo4.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span>"
        UltraToolTipInfo4.ToolTipTitle = "五年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点x5, UltraToolTipInfo4)
        Me.PictureBox数学资知点x5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点x5.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点x5.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox数学资知点x5.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox数学资知点x5.Name = "PictureBox数学资知点x5"
        Me.PictureBox数学资知点x5.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点x5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点x5.TabIndex = 118
        Me.PictureBox数学资知点x5.TabStop = False
        UltraToolTipInfo5.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo5.ToolTipTitle = "五年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点x5, UltraToolTipInfo5)
        Me.PictureBox语文资知点x5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点x5.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点x5.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox语文资知点x5.Location = New System.Drawing.Point(308, 5)
        Me.PictureBox语文资知点x5.Name = "PictureBox语文资知点x5"
        Me.PictureBox语文资知点x5.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点x5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点x5.TabIndex = 117
        Me.PictureBox语文资知点x5.TabStop = False
        UltraToolTipInfo6.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo6.ToolTipTitle = "五年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点x5, UltraToolTipInfo6)
        Me.UltraTilePanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel18.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel18.Name = "UltraTilePanel18"
        Me.UltraTilePanel18.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel18.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel18.TabIndex = 0
        Me.UltraTilePanel18.Tiles.Add(Me.UltraTile20)
        Me.UltraTile20.Caption = "最新知知点"
        Me.UltraTile20.Control = Me.UltraGrid五年级
        Me.UltraTile20.Controls.Add(Me.UltraGrid五年级)
        Me.UltraTile20.Name = "UltraTile20"
        Me.UltraTile20.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile20.TabIndex = 0
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid五年级.DisplayLayout.Appearance = Appearance37
        Me.UltraGrid五年级.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid五年级.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance38.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance38.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance38.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid五年级.DisplayLayout.GroupByBox.Appearance = Appearance38
        Appearance39.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid五年级.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance39
        Me.UltraGrid五年级.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance1.BackColor2 = System.Drawing.SystemColors.Control
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Elevated
        Appearance1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid五年级.DisplayLayout.GroupByBox.PromptAppearance = Appearance1
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid五年级.DisplayLayout.Override.ActiveCellAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.SystemColors.Highlight
        Appearance3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid五年级.DisplayLayout.Override.ActiveRowAppearance = Appearance3
        Me.UltraGrid五年级.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid五年级.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid五年级.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid五年级.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid五年级.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid五年级.DisplayLayout.Override.CardAreaAppearance = Appearance4
        Appearance5.BorderColor = System.Drawing.Color.Silver
        Appearance5.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid五年级.DisplayLayout.Override.CellAppearance = Appearance5
        Me.UltraGrid五年级.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid五年级.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid五年级.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance6.BackColor = System.Drawing.SystemColors.Control
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Elevated
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid五年级.DisplayLayout.Override.GroupByRowAppearance = Appearance6
        Appearance7.TextHAlignAsString = "Left"
        Me.UltraGrid五年级.DisplayLayout.Override.HeaderAppearance = Appearance7
        Me.UltraGrid五年级.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid五年级.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid五年级.DisplayLayout.Override.RowAppearance = Appearance8
        Me.UltraGrid五年级.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid五年级.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance40.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid五年级.DisplayLayout.Override.TemplateAddRowAppearance = Appearance40
        Me.UltraGrid五年级.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid五年级.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid五年级.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid五年级.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid五年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid五年级.Name = "UltraGrid五年级"
        Me.UltraGrid五年级.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid五年级.TabIndex = 0
        Me.UltraGrid五年级.Text = "UltraGrid1"
        Me.UltraTabPageControl6.Controls.Add(Me.SplitContainer10)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer10.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer10.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer10.Name = "SplitContainer10"
        Me.SplitContainer10.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer10.Panel1.Controls.Add(Me.UltraTilePanel19)
        Me.SplitContainer10.Panel2.Controls.Add(Me.UltraTilePanel20)
        Me.SplitContainer10.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer10.SplitterDistance = 215
        Me.SplitContainer10.TabIndex = 125
        Me.UltraTilePanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel19.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel19.Name = "UltraTilePanel19"
        Me.UltraTilePanel19.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel19.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel19.TabIndex = 0
        Me.UltraTilePanel19.Tiles.Add(Me.UltraTile21)
        Me.UltraTile21.Caption = "科目"
        Me.UltraTile21.Control = Me.UltraGroupBox六年级
        Me.UltraTile21.Controls.Add(Me.UltraGroupBox六年级)
        Me.UltraTile21.Name = "UltraTile21"
        Me.UltraTile21.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile21.TabIndex = 0
        Me.UltraGroupBox六年级.Controls.Add(Me.PictureBox历史资知点X6)
        Me.UltraGroupBox六年级.Controls.Add(Me.PictureBox物理资知点x6)
        Me.UltraGroupBox六年级.Controls.Add(Me.PictureBox英语资知点x6)
        Me.UltraGroupBox六年级.Controls.Add(Me.PictureBox数学资知点x6)
        Me.UltraGroupBox六年级.Controls.Add(Me.PictureBox语文资知点x6)
        Me.UltraGroupBox六年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox六年级.Name = "UltraGroupBox六年级"
        Me.UltraGroupBox六年级.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox六年级.TabIndex = 0
        Me.UltraGroupBox六年级.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2000
        Me.PictureBox历史资知点X6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox历史资知点X6.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox历史资知点X6.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox历史资知点X6.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox历史资知点X6.Name = "PictureBox历史资知点X6"
        Me.PictureBox历史资知点X6.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox历史资知点X6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox历史资知点X6.TabIndex = 139
        Me.PictureBox历史资知点X6.TabStop = False
        UltraToolTipInfo7.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">历史</span>"
        UltraToolTipInfo7.ToolTipTitle = "六年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox历史资知点X6, UltraToolTipInfo7)
        Me.PictureBox物理资知点x6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点x6.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点x6.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox物理资知点x6.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox物理资知点x6.Name = "PictureBox物理资知点x6"
        Me.PictureBox物理资知点x6.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点x6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点x6.TabIndex = 106
        Me.PictureBox物理资知点x6.TabStop = False
        UltraToolTipInfo8.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span>"
        UltraToolTipInfo8.ToolTipTitle = "六年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点x6, UltraToolTipInfo8)
        Me.PictureBox英语资知点x6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点x6.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点x6.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox英语资知点x6.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox英语资知点x6.Name = "PictureBox英语资知点x6"
        Me.PictureBox英语资知点x6.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点x6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点x6.TabIndex = 105
        Me.PictureBox英语资知点x6.TabStop = False
        UltraToolTipInfo9.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span>"
        UltraToolTipInfo9.ToolTipTitle = "六年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点x6, UltraToolTipInfo9)
        Me.PictureBox数学资知点x6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点x6.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点x6.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox数学资知点x6.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox数学资知点x6.Name = "PictureBox数学资知点x6"
        Me.PictureBox数学资知点x6.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点x6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点x6.TabIndex = 104
        Me.PictureBox数学资知点x6.TabStop = False
        UltraToolTipInfo10.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo10.ToolTipTitle = "六年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点x6, UltraToolTipInfo10)
        Me.PictureBox语文资知点x6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点x6.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点x6.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox语文资知点x6.Location = New System.Drawing.Point(308, 5)
        Me.PictureBox语文资知点x6.Name = "PictureBox语文资知点x6"
        Me.PictureBox语文资知点x6.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点x6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点x6.TabIndex = 103
        Me.PictureBox语文资知点x6.TabStop = False
        UltraToolTipInfo11.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo11.ToolTipTitle = "六年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点x6, UltraToolTipInfo11)
        Me.UltraTilePanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel20.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel20.Name = "UltraTilePanel20"
        Me.UltraTilePanel20.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel20.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel20.TabIndex = 0
        Me.UltraTilePanel20.Tiles.Add(Me.UltraTile22)
        Me.UltraTile22.Caption = "最新知知点"
        Me.UltraTile22.Control = Me.UltraGrid六年级
        Me.UltraTile22.Controls.Add(Me.UltraGrid六年级)
        Me.UltraTile22.Name = "UltraTile22"
        Me.UltraTile22.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile22.TabIndex = 0
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid六年级.DisplayLayout.Appearance = Appearance9
        Me.UltraGrid六年级.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid六年级.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance10.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid六年级.DisplayLayout.GroupByBox.Appearance = Appearance10
        Appearance11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid六年级.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance11
        Me.UltraGrid六年级.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance12.BackColor2 = System.Drawing.SystemColors.Control
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Elevated
        Appearance12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid六年级.DisplayLayout.GroupByBox.PromptAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid六年级.DisplayLayout.Override.ActiveCellAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.SystemColors.Highlight
        Appearance14.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid六年级.DisplayLayout.Override.ActiveRowAppearance = Appearance14
        Me.UltraGrid六年级.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid六年级.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid六年级.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid六年级.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid六年级.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid六年级.DisplayLayout.Override.CardAreaAppearance = Appearance15
        Appearance16.BorderColor = System.Drawing.Color.Silver
        Appearance16.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid六年级.DisplayLayout.Override.CellAppearance = Appearance16
        Me.UltraGrid六年级.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid六年级.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid六年级.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance17.BackColor = System.Drawing.SystemColors.Control
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Elevated
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid六年级.DisplayLayout.Override.GroupByRowAppearance = Appearance17
        Appearance18.TextHAlignAsString = "Left"
        Me.UltraGrid六年级.DisplayLayout.Override.HeaderAppearance = Appearance18
        Me.UltraGrid六年级.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid六年级.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid六年级.DisplayLayout.Override.RowAppearance = Appearance19
        Me.UltraGrid六年级.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid六年级.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid六年级.DisplayLayout.Override.TemplateAddRowAppearance = Appearance20
        Me.UltraGrid六年级.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid六年级.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid六年级.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid六年级.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid六年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid六年级.Name = "UltraGrid六年级"
        Me.UltraGrid六年级.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid六年级.TabIndex = 0
        Me.UltraGrid六年级.Text = "UltraGrid1"
        Me.UltraTabPageControl7.Controls.Add(Me.SplitContainer12)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer12.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer12.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer12.Name = "SplitContainer12"
        Me.SplitContainer12.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer12.Panel1.Controls.Add(Me.UltraTilePanel23)
        Me.SplitContainer12.Panel2.Controls.Add(Me.UltraTilePanel24)
        Me.SplitContainer12.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer12.SplitterDistance = 215
        Me.SplitContainer12.TabIndex = 127
        Me.UltraTilePanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel23.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel23.Name = "UltraTilePanel23"
        Me.UltraTilePanel23.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel23.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel23.TabIndex = 0
        Me.UltraTilePanel23.Tiles.Add(Me.UltraTile25)
        Me.UltraTile25.Caption = "科目"
        Me.UltraTile25.Control = Me.UltraGroupBox七年级
        Me.UltraTile25.Controls.Add(Me.UltraGroupBox七年级)
        Me.UltraTile25.Name = "UltraTile25"
        Me.UltraTile25.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile25.TabIndex = 0
        Me.UltraGroupBox七年级.Controls.Add(Me.PictureBox化学资知点C1)
        Me.UltraGroupBox七年级.Controls.Add(Me.PictureBox物理资知点c1)
        Me.UltraGroupBox七年级.Controls.Add(Me.PictureBox地理资知点c1)
        Me.UltraGroupBox七年级.Controls.Add(Me.PictureBox生物资知点c1)
        Me.UltraGroupBox七年级.Controls.Add(Me.PictureBox历史资知点c1)
        Me.UltraGroupBox七年级.Controls.Add(Me.PictureBox政治资知点C1)
        Me.UltraGroupBox七年级.Controls.Add(Me.PictureBox英语资知点c1)
        Me.UltraGroupBox七年级.Controls.Add(Me.PictureBox数学资知点c1)
        Me.UltraGroupBox七年级.Controls.Add(Me.PictureBox语文资知点c1)
        Me.UltraGroupBox七年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox七年级.Name = "UltraGroupBox七年级"
        Me.UltraGroupBox七年级.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox七年级.TabIndex = 0
        Me.UltraGroupBox七年级.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2000
        Me.PictureBox化学资知点C1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox化学资知点C1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox化学资知点C1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox化学资知点C1.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox化学资知点C1.Name = "PictureBox化学资知点C1"
        Me.PictureBox化学资知点C1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox化学资知点C1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox化学资知点C1.TabIndex = 108
        Me.PictureBox化学资知点C1.TabStop = False
        UltraToolTipInfo12.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">化学</span>"
        UltraToolTipInfo12.ToolTipTitle = "七年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox化学资知点C1, UltraToolTipInfo12)
        Me.PictureBox物理资知点c1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点c1.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点c1.InitialImage = My.Resources.Resources.个人信息leave
        Me.PictureBox物理资知点c1.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox物理资知点c1.Name = "PictureBox物理资知点c1"
        Me.PictureBox物理资知点c1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点c1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点c1.TabIndex = 107
        Me.PictureBox物理资知点c1.TabStop = False
    End Sub

End Class
