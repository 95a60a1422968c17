Partial Class 应用
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim UltraToolTipInfo327 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo328 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo329 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo330 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo331 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo332 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo333 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo334 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考复习", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance436 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance437 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance438 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance439 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance440 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance441 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance442 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance443 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance444 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance445 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance446 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance447 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo335 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo336 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo337 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo338 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo339 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo340 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo341 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo342 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo343 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考测试", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance448 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance449 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance450 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance451 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance452 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance453 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance454 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance455 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance456 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance457 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance458 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance459 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo344 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo345 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo346 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo347 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo348 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo349 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo350 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考试卷", Infragistics.Win.DefaultableBoolean.[Default])
        '
        'UltraToolTipInfo327
        '
        UltraToolTipInfo327.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">生物</span>"
        UltraToolTipInfo327.ToolTipTitle = "高考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox生物资知点Gkfx, UltraToolTipInfo327)
        '
        'PictureBox历史资知点Gkfx
        '
        Me.PictureBox历史资知点Gkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox历史资知点Gkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox历史资知点Gkfx.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox历史资知点Gkfx.Name = "PictureBox历史资知点Gkfx"
        Me.PictureBox历史资知点Gkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox历史资知点Gkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox历史资知点Gkfx.TabIndex = 123
        Me.PictureBox历史资知点Gkfx.TabStop = False
        '
        'UltraToolTipInfo328
        '
        UltraToolTipInfo328.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">历史</span>"
        UltraToolTipInfo328.ToolTipTitle = "高考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox历史资知点Gkfx, UltraToolTipInfo328)
        '
        'PictureBox化学资知点Gkfx
        '
        Me.PictureBox化学资知点Gkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox化学资知点Gkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox化学资知点Gkfx.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox化学资知点Gkfx.Name = "PictureBox化学资知点Gkfx"
        Me.PictureBox化学资知点Gkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox化学资知点Gkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox化学资知点Gkfx.TabIndex = 122
        Me.PictureBox化学资知点Gkfx.TabStop = False
        '
        'UltraToolTipInfo329
        '
        UltraToolTipInfo329.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">化学</span>"
        UltraToolTipInfo329.ToolTipTitle = "高考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox化学资知点Gkfx, UltraToolTipInfo329)
        '
        'PictureBox物理资知点Gkfx
        '
        Me.PictureBox物理资知点Gkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点Gkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点Gkfx.Location = New System.Drawing.Point(308, 5)
        Me.PictureBox物理资知点Gkfx.Name = "PictureBox物理资知点Gkfx"
        Me.PictureBox物理资知点Gkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点Gkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点Gkfx.TabIndex = 121
        Me.PictureBox物理资知点Gkfx.TabStop = False
        '
        'UltraToolTipInfo330
        '
        UltraToolTipInfo330.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span>"
        UltraToolTipInfo330.ToolTipTitle = "高考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点Gkfx, UltraToolTipInfo330)
        '
        'PictureBox政治资知点Gkfx
        '
        Me.PictureBox政治资知点Gkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox政治资知点Gkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox政治资知点Gkfx.Location = New System.Drawing.Point(383, 5)
        Me.PictureBox政治资知点Gkfx.Name = "PictureBox政治资知点Gkfx"
        Me.PictureBox政治资知点Gkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox政治资知点Gkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox政治资知点Gkfx.TabIndex = 120
        Me.PictureBox政治资知点Gkfx.TabStop = False
        '
        'UltraToolTipInfo331
        '
        UltraToolTipInfo331.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">政治</span>"
        UltraToolTipInfo331.ToolTipTitle = "高考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox政治资知点Gkfx, UltraToolTipInfo331)
        '
        'PictureBox英语资知点Gkfx
        '
        Me.PictureBox英语资知点Gkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点Gkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点Gkfx.Location = New System.Drawing.Point(458, 5)
        Me.PictureBox英语资知点Gkfx.Name = "PictureBox英语资知点Gkfx"
        Me.PictureBox英语资知点Gkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点Gkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点Gkfx.TabIndex = 119
        Me.PictureBox英语资知点Gkfx.TabStop = False
        '
        'UltraToolTipInfo332
        '
        UltraToolTipInfo332.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span>"
        UltraToolTipInfo332.ToolTipTitle = "高考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点Gkfx, UltraToolTipInfo332)
        '
        'PictureBox数学资知点Gkfx
        '
        Me.PictureBox数学资知点Gkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点Gkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点Gkfx.Location = New System.Drawing.Point(533, 5)
        Me.PictureBox数学资知点Gkfx.Name = "PictureBox数学资知点Gkfx"
        Me.PictureBox数学资知点Gkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点Gkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点Gkfx.TabIndex = 118
        Me.PictureBox数学资知点Gkfx.TabStop = False
        '
        'UltraToolTipInfo333
        '
        UltraToolTipInfo333.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo333.ToolTipTitle = "高考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点Gkfx, UltraToolTipInfo333)
        '
        'PictureBox语文资知点Gkfx
        '
        Me.PictureBox语文资知点Gkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点Gkfx.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点Gkfx.Location = New System.Drawing.Point(608, 5)
        Me.PictureBox语文资知点Gkfx.Name = "PictureBox语文资知点Gkfx"
        Me.PictureBox语文资知点Gkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点Gkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点Gkfx.TabIndex = 117
        Me.PictureBox语文资知点Gkfx.TabStop = False
        '
        'UltraToolTipInfo334
        '
        UltraToolTipInfo334.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo334.ToolTipTitle = "高考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点Gkfx, UltraToolTipInfo334)
        '
        'UltraTilePanel6
        '
        Me.UltraTilePanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel6.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel6.Name = "UltraTilePanel6"
        Me.UltraTilePanel6.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel6.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel6.TabIndex = 0
        Me.UltraTilePanel6.Tiles.Add(Me.UltraTile6)
        '
        'UltraTile6
        '
        Me.UltraTile6.Caption = "最新知知点"
        Me.UltraTile6.Control = Me.UltraGrid高考
        Me.UltraTile6.Controls.Add(Me.UltraGrid高考)
        Me.UltraTile6.Name = "UltraTile6"
        Me.UltraTile6.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile6.TabIndex = 0
        '
        'UltraGrid高考
        '
        Appearance436.BackColor = System.Drawing.SystemColors.Window
        Appearance436.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid高考.DisplayLayout.Appearance = Appearance436
        Me.UltraGrid高考.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid高考.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance437.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance437.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance437.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance437.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid高考.DisplayLayout.GroupByBox.Appearance = Appearance437
        Appearance438.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid高考.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance438
        Me.UltraGrid高考.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance439.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance439.BackColor2 = System.Drawing.SystemColors.Control
        Appearance439.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance439.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid高考.DisplayLayout.GroupByBox.PromptAppearance = Appearance439
        Appearance440.BackColor = System.Drawing.SystemColors.Window
        Appearance440.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid高考.DisplayLayout.Override.ActiveCellAppearance = Appearance440
        Appearance441.BackColor = System.Drawing.SystemColors.Highlight
        Appearance441.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid高考.DisplayLayout.Override.ActiveRowAppearance = Appearance441
        Me.UltraGrid高考.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid高考.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid高考.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid高考.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid高考.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance442.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid高考.DisplayLayout.Override.CardAreaAppearance = Appearance442
        Appearance443.BorderColor = System.Drawing.Color.Silver
        Appearance443.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid高考.DisplayLayout.Override.CellAppearance = Appearance443
        Me.UltraGrid高考.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid高考.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid高考.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance444.BackColor = System.Drawing.SystemColors.Control
        Appearance444.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance444.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance444.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance444.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid高考.DisplayLayout.Override.GroupByRowAppearance = Appearance444
        Appearance445.TextHAlignAsString = "Left"
        Me.UltraGrid高考.DisplayLayout.Override.HeaderAppearance = Appearance445
        Me.UltraGrid高考.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid高考.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance446.BackColor = System.Drawing.SystemColors.Window
        Appearance446.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid高考.DisplayLayout.Override.RowAppearance = Appearance446
        Me.UltraGrid高考.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid高考.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance447.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid高考.DisplayLayout.Override.TemplateAddRowAppearance = Appearance447
        Me.UltraGrid高考.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid高考.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid高考.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid高考.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid高考.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid高考.Name = "UltraGrid高考"
        Me.UltraGrid高考.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid高考.TabIndex = 0
        Me.UltraGrid高考.Text = "UltraGrid1"
        '
        'UltraTabPageControl16
        '
        Me.UltraTabPageControl16.Controls.Add(Me.SplitContainer17)
        Me.UltraTabPageControl16.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl16.Name = "UltraTabPageControl16"
        Me.UltraTabPageControl16.Size = New System.Drawing.Size(749, 666)
        '
        'SplitContainer17
        '
        Me.SplitContainer17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer17.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer17.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer17.Name = "SplitContainer17"
        Me.SplitContainer17.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer17.Panel1
        '
        Me.SplitContainer17.Panel1.Controls.Add(Me.UltraTilePanel33)
        '
        'SplitContainer17.Panel2
        '
        Me.SplitContainer17.Panel2.Controls.Add(Me.UltraTilePanel34)
        Me.SplitContainer17.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer17.SplitterDistance = 215
        Me.SplitContainer17.TabIndex = 119
        '
        'UltraTilePanel33
        '
        Me.UltraTilePanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel33.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel33.Name = "UltraTilePanel33"
        Me.UltraTilePanel33.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel33.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel33.TabIndex = 0
        Me.UltraTilePanel33.Tiles.Add(Me.UltraTile38)
        '
        'UltraTile38
        '
        Me.UltraTile38.Caption = "科目"
        Me.UltraTile38.Control = Me.UltraGroupBox高考测试
        Me.UltraTile38.Controls.Add(Me.UltraGroupBox高考测试)
        Me.UltraTile38.Name = "UltraTile38"
        Me.UltraTile38.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile38.TabIndex = 0
        '
        'UltraGroupBox高考测试
        '
        Me.UltraGroupBox高考测试.Controls.Add(Me.PictureBox地理资知点Gkcs)
        Me.UltraGroupBox高考测试.Controls.Add(Me.PictureBox生物资知点Gkcs)
        Me.UltraGroupBox高考测试.Controls.Add(Me.PictureBox历史资知点Gkcs)
        Me.UltraGroupBox高考测试.Controls.Add(Me.PictureBox化学资知点Gkcs)
        Me.UltraGroupBox高考测试.Controls.Add(Me.PictureBox物理资知点Gkcs)
        Me.UltraGroupBox高考测试.Controls.Add(Me.PictureBox政治资知点Gkcs)
        Me.UltraGroupBox高考测试.Controls.Add(Me.PictureBox英语资知点Gkcs)
        Me.UltraGroupBox高考测试.Controls.Add(Me.PictureBox数学资知点Gkcs)
        Me.UltraGroupBox高考测试.Controls.Add(Me.PictureBox语文资知点Gkcs)
        Me.UltraGroupBox高考测试.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox高考测试.Name = "UltraGroupBox高考测试"
        Me.UltraGroupBox高考测试.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox高考测试.TabIndex = 0
        Me.UltraGroupBox高考测试.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'PictureBox地理资知点Gkcs
        '
        Me.PictureBox地理资知点Gkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox地理资知点Gkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox地理资知点Gkcs.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox地理资知点Gkcs.Name = "PictureBox地理资知点Gkcs"
        Me.PictureBox地理资知点Gkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox地理资知点Gkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox地理资知点Gkcs.TabIndex = 125
        Me.PictureBox地理资知点Gkcs.TabStop = False
        '
        'UltraToolTipInfo335
        '
        UltraToolTipInfo335.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">地理</span>"
        UltraToolTipInfo335.ToolTipTitle = "高考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox地理资知点Gkcs, UltraToolTipInfo335)
        '
        'PictureBox生物资知点Gkcs
        '
        Me.PictureBox生物资知点Gkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox生物资知点Gkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox生物资知点Gkcs.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox生物资知点Gkcs.Name = "PictureBox生物资知点Gkcs"
        Me.PictureBox生物资知点Gkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox生物资知点Gkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox生物资知点Gkcs.TabIndex = 124
        Me.PictureBox生物资知点Gkcs.TabStop = False
        '
        'UltraToolTipInfo336
        '
        UltraToolTipInfo336.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">生物</span>"
        UltraToolTipInfo336.ToolTipTitle = "高考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox生物资知点Gkcs, UltraToolTipInfo336)
        '
        'PictureBox历史资知点Gkcs
        '
        Me.PictureBox历史资知点Gkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox历史资知点Gkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox历史资知点Gkcs.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox历史资知点Gkcs.Name = "PictureBox历史资知点Gkcs"
        Me.PictureBox历史资知点Gkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox历史资知点Gkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox历史资知点Gkcs.TabIndex = 123
        Me.PictureBox历史资知点Gkcs.TabStop = False
        '
        'UltraToolTipInfo337
        '
        UltraToolTipInfo337.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">历史</span>"
        UltraToolTipInfo337.ToolTipTitle = "高考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox历史资知点Gkcs, UltraToolTipInfo337)
        '
        'PictureBox化学资知点Gkcs
        '
        Me.PictureBox化学资知点Gkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox化学资知点Gkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox化学资知点Gkcs.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox化学资知点Gkcs.Name = "PictureBox化学资知点Gkcs"
        Me.PictureBox化学资知点Gkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox化学资知点Gkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox化学资知点Gkcs.TabIndex = 122
        Me.PictureBox化学资知点Gkcs.TabStop = False
        '
        'UltraToolTipInfo338
        '
        UltraToolTipInfo338.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">化学</span>"
        UltraToolTipInfo338.ToolTipTitle = "高考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox化学资知点Gkcs, UltraToolTipInfo338)
        '
        'PictureBox物理资知点Gkcs
        '
        Me.PictureBox物理资知点Gkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点Gkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点Gkcs.Location = New System.Drawing.Point(308, 5)
        Me.PictureBox物理资知点Gkcs.Name = "PictureBox物理资知点Gkcs"
        Me.PictureBox物理资知点Gkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点Gkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点Gkcs.TabIndex = 121
        Me.PictureBox物理资知点Gkcs.TabStop = False
        '
        'UltraToolTipInfo339
        '
        UltraToolTipInfo339.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span>"
        UltraToolTipInfo339.ToolTipTitle = "高考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点Gkcs, UltraToolTipInfo339)
        '
        'PictureBox政治资知点Gkcs
        '
        Me.PictureBox政治资知点Gkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox政治资知点Gkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox政治资知点Gkcs.Location = New System.Drawing.Point(383, 5)
        Me.PictureBox政治资知点Gkcs.Name = "PictureBox政治资知点Gkcs"
        Me.PictureBox政治资知点Gkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox政治资知点Gkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox政治资知点Gkcs.TabIndex = 120
        Me.PictureBox政治资知点Gkcs.TabStop = False
        '
        'UltraToolTipInfo340
        '
        UltraToolTipInfo340.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">政治</span>"
        UltraToolTipInfo340.ToolTipTitle = "高考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox政治资知点Gkcs, UltraToolTipInfo340)
        '
        'PictureBox英语资知点Gkcs
        '
        Me.PictureBox英语资知点Gkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点Gkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点Gkcs.Location = New System.Drawing.Point(458, 5)
        Me.PictureBox英语资知点Gkcs.Name = "PictureBox英语资知点Gkcs"
        Me.PictureBox英语资知点Gkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点Gkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点Gkcs.TabIndex = 119
        Me.PictureBox英语资知点Gkcs.TabStop = False
        '
        'UltraToolTipInfo341
        '
        UltraToolTipInfo341.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span>"
        UltraToolTipInfo341.ToolTipTitle = "高考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点Gkcs, UltraToolTipInfo341)
        '
        'PictureBox数学资知点Gkcs
        '
        Me.PictureBox数学资知点Gkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点Gkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点Gkcs.Location = New System.Drawing.Point(533, 5)
        Me.PictureBox数学资知点Gkcs.Name = "PictureBox数学资知点Gkcs"
        Me.PictureBox数学资知点Gkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点Gkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点Gkcs.TabIndex = 118
        Me.PictureBox数学资知点Gkcs.TabStop = False
        '
        'UltraToolTipInfo342
        '
        UltraToolTipInfo342.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo342.ToolTipTitle = "高考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点Gkcs, UltraToolTipInfo342)
        '
        'PictureBox语文资知点Gkcs
        '
        Me.PictureBox语文资知点Gkcs.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点Gkcs.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点Gkcs.Location = New System.Drawing.Point(608, 5)
        Me.PictureBox语文资知点Gkcs.Name = "PictureBox语文资知点Gkcs"
        Me.PictureBox语文资知点Gkcs.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点Gkcs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点Gkcs.TabIndex = 117
        Me.PictureBox语文资知点Gkcs.TabStop = False
        '
        'UltraToolTipInfo343
        '
        UltraToolTipInfo343.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo343.ToolTipTitle = "高考测试"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点Gkcs, UltraToolTipInfo343)
        '
        'UltraTilePanel34
        '
        Me.UltraTilePanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel34.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel34.Name = "UltraTilePanel34"
        Me.UltraTilePanel34.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel34.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel34.TabIndex = 0
        Me.UltraTilePanel34.Tiles.Add(Me.UltraTile39)
        '
        'UltraTile39
        '
        Me.UltraTile39.Caption = "最新知知点"
        Me.UltraTile39.Control = Me.UltraGrid1
        Me.UltraTile39.Controls.Add(Me.UltraGrid1)
        Me.UltraTile39.Name = "UltraTile39"
        Me.UltraTile39.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile39.TabIndex = 0
        '
        'UltraGrid1
        '
        Appearance448.BackColor = System.Drawing.SystemColors.Window
        Appearance448.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid1.DisplayLayout.Appearance = Appearance448
        Me.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance449.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance449.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance449.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance449.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = Appearance449
        Appearance450.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance450
        Me.UltraGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance451.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance451.BackColor2 = System.Drawing.SystemColors.Control
        Appearance451.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance451.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance451
        Appearance452.BackColor = System.Drawing.SystemColors.Window
        Appearance452.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid1.DisplayLayout.Override.ActiveCellAppearance = Appearance452
        Appearance453.BackColor = System.Drawing.SystemColors.Highlight
        Appearance453.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid1.DisplayLayout.Override.ActiveRowAppearance = Appearance453
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance454.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance454
        Appearance455.BorderColor = System.Drawing.Color.Silver
        Appearance455.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid1.DisplayLayout.Override.CellAppearance = Appearance455
        Me.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid1.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid1.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance456.BackColor = System.Drawing.SystemColors.Control
        Appearance456.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance456.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance456.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance456.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.GroupByRowAppearance = Appearance456
        Appearance457.TextHAlignAsString = "Left"
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance457
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance458.BackColor = System.Drawing.SystemColors.Window
        Appearance458.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid1.DisplayLayout.Override.RowAppearance = Appearance458
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance459.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance459
        Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid1.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid1.TabIndex = 0
        Me.UltraGrid1.Text = "UltraGrid1"
        '
        'UltraTabPageControl17
        '
        Me.UltraTabPageControl17.Controls.Add(Me.SplitContainer18)
        Me.UltraTabPageControl17.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl17.Name = "UltraTabPageControl17"
        Me.UltraTabPageControl17.Size = New System.Drawing.Size(749, 666)
        '
        'SplitContainer18
        '
        Me.SplitContainer18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer18.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer18.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer18.Name = "SplitContainer18"
        Me.SplitContainer18.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer18.Panel1
        '
        Me.SplitContainer18.Panel1.Controls.Add(Me.UltraTilePanel35)
        '
        'SplitContainer18.Panel2
        '
        Me.SplitContainer18.Panel2.Controls.Add(Me.UltraTilePanel36)
        Me.SplitContainer18.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer18.SplitterDistance = 215
        Me.SplitContainer18.TabIndex = 119
        '
        'UltraTilePanel35
        '
        Me.UltraTilePanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel35.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel35.Name = "UltraTilePanel35"
        Me.UltraTilePanel35.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel35.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel35.TabIndex = 0
        Me.UltraTilePanel35.Tiles.Add(Me.UltraTile40)
        '
        'UltraTile40
        '
        Me.UltraTile40.Caption = "科目"
        Me.UltraTile40.Control = Me.UltraGroupBox高考试卷
        Me.UltraTile40.Controls.Add(Me.UltraGroupBox高考试卷)
        Me.UltraTile40.Name = "UltraTile40"
        Me.UltraTile40.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile40.TabIndex = 0
        '
        'UltraGroupBox高考试卷
        '
        Me.UltraGroupBox高考试卷.Controls.Add(Me.PictureBox地理资知点Gksj)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.PictureBox生物资知点Gksj)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.PictureBox历史资知点Gksj)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.PictureBox化学资知点Gksj)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.PictureBox物理资知点Gksj)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.PictureBox政治资知点Gksj)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.PictureBox英语资知点Gksj)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.PictureBox数学资知点Gksj)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.PictureBox语文资知点Gksj)
        Me.UltraGroupBox高考试卷.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox高考试卷.Name = "UltraGroupBox高考试卷"
        Me.UltraGroupBox高考试卷.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox高考试卷.TabIndex = 0
        Me.UltraGroupBox高考试卷.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'PictureBox地理资知点Gksj
        '
        Me.PictureBox地理资知点Gksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox地理资知点Gksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox地理资知点Gksj.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox地理资知点Gksj.Name = "PictureBox地理资知点Gksj"
        Me.PictureBox地理资知点Gksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox地理资知点Gksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox地理资知点Gksj.TabIndex = 125
        Me.PictureBox地理资知点Gksj.TabStop = False
        '
        'UltraToolTipInfo344
        '
        UltraToolTipInfo344.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">地理</span>"
        UltraToolTipInfo344.ToolTipTitle = "高考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox地理资知点Gksj, UltraToolTipInfo344)
        '
        'PictureBox生物资知点Gksj
        '
        Me.PictureBox生物资知点Gksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox生物资知点Gksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox生物资知点Gksj.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox生物资知点Gksj.Name = "PictureBox生物资知点Gksj"
        Me.PictureBox生物资知点Gksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox生物资知点Gksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox生物资知点Gksj.TabIndex = 124
        Me.PictureBox生物资知点Gksj.TabStop = False
        '
        'UltraToolTipInfo345
        '
        UltraToolTipInfo345.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">生物</span>"
        UltraToolTipInfo345.ToolTipTitle = "高考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox生物资知点Gksj, UltraToolTipInfo345)
        '
        'PictureBox历史资知点Gksj
        '
        Me.PictureBox历史资知点Gksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox历史资知点Gksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox历史资知点Gksj.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox历史资知点Gksj.Name = "PictureBox历史资知点Gksj"
        Me.PictureBox历史资知点Gksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox历史资知点Gksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox历史资知点Gksj.TabIndex = 123
        Me.PictureBox历史资知点Gksj.TabStop = False
        '
        'UltraToolTipInfo346
        '
        UltraToolTipInfo346.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">历史</span>"
        UltraToolTipInfo346.ToolTipTitle = "高考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox历史资知点Gksj, UltraToolTipInfo346)
        '
        'PictureBox化学资知点Gksj
        '
        Me.PictureBox化学资知点Gksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox化学资知点Gksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox化学资知点Gksj.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox化学资知点Gksj.Name = "PictureBox化学资知点Gksj"
        Me.PictureBox化学资知点Gksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox化学资知点Gksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox化学资知点Gksj.TabIndex = 122
        Me.PictureBox化学资知点Gksj.TabStop = False
        '
        'UltraToolTipInfo347
        '
        UltraToolTipInfo347.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">化学</span>"
        UltraToolTipInfo347.ToolTipTitle = "高考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox化学资知点Gksj, UltraToolTipInfo347)
        '
        'PictureBox物理资知点Gksj
        '
        Me.PictureBox物理资知点Gksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点Gksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点Gksj.Location = New System.Drawing.Point(308, 5)
        Me.PictureBox物理资知点Gksj.Name = "PictureBox物理资知点Gksj"
        Me.PictureBox物理资知点Gksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点Gksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点Gksj.TabIndex = 121
        Me.PictureBox物理资知点Gksj.TabStop = False
        '
        'UltraToolTipInfo348
        '
        UltraToolTipInfo348.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span>"
        UltraToolTipInfo348.ToolTipTitle = "高考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点Gksj, UltraToolTipInfo348)
        '
        'PictureBox政治资知点Gksj
        '
        Me.PictureBox政治资知点Gksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox政治资知点Gksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox政治资知点Gksj.Location = New System.Drawing.Point(383, 5)
        Me.PictureBox政治资知点Gksj.Name = "PictureBox政治资知点Gksj"
        Me.PictureBox政治资知点Gksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox政治资知点Gksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox政治资知点Gksj.TabIndex = 120
        Me.PictureBox政治资知点Gksj.TabStop = False
        '
        'UltraToolTipInfo349
        '
        UltraToolTipInfo349.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">政治</span>"
        UltraToolTipInfo349.ToolTipTitle = "高考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox政治资知点Gksj, UltraToolTipInfo349)
        '
        'PictureBox英语资知点Gksj
        '
        Me.PictureBox英语资知点Gksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点Gksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点Gksj.Location = New System.Drawing.Point(458, 5)
        Me.PictureBox英语资知点Gksj.Name = "PictureBox英语资知点Gksj"
        Me.PictureBox英语资知点Gksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点Gksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点Gksj.TabIndex = 119
        Me.PictureBox英语资知点Gksj.TabStop = False
        '
        'UltraToolTipInfo350
        '
        UltraToolTipInfo350.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span>"
        UltraToolTipInfo350.ToolTipTitle = "高考试卷"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点Gksj, UltraToolTipInfo350)
        '
        'PictureBox数学资知点Gksj
        '
        Me.PictureBox数学资知点Gksj.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点Gksj.Image = My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点Gksj.Location = New System.Drawing.Point(533, 5)
        Me.PictureBox数学资知点Gksj.Name = "PictureBox数学资知点Gksj"
        Me.PictureBox数学资知点Gksj.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点Gksj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点Gksj.TabIndex = 118
        Me.PictureBox数学资知点Gksj.TabStop = False
    End Sub

End Class
