Partial Public Class 应用
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.None, "一年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "一年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "二年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "二年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "三年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "三年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "三年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "四年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "四年级", Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "四年级", Infragistics.Win.DefaultableBoolean.[Default])
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(749, 666)
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.UltraTilePanel9)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.UltraTilePanel10)
        Me.SplitContainer5.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer5.SplitterDistance = 215
        Me.SplitContainer5.TabIndex = 120
        '
        'UltraTilePanel9
        '
        Me.UltraTilePanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel9.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel9.Name = "UltraTilePanel9"
        Me.UltraTilePanel9.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel9.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel9.TabIndex = 0
        Me.UltraTilePanel9.Tiles.Add(Me.UltraTile9)
        '
        'UltraTile9
        '
        Me.UltraTile9.Caption = "科目"
        Me.UltraTile9.Control = Me.UltraGroupBox一年级
        Me.UltraTile9.Controls.Add(Me.UltraGroupBox一年级)
        Me.UltraTile9.Name = "UltraTile9"
        Me.UltraTile9.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile9.TabIndex = 0
        '
        'UltraGroupBox一年级
        '
        Me.UltraGroupBox一年级.Controls.Add(Me.PictureBox数学资知点x1)
        Me.UltraGroupBox一年级.Controls.Add(Me.PictureBox语文资知点x1)
        Me.UltraGroupBox一年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox一年级.Name = "UltraGroupBox一年级"
        Me.UltraGroupBox一年级.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox一年级.TabIndex = 0
        Me.UltraGroupBox一年级.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'PictureBox数学资知点x1
        '
        Me.PictureBox数学资知点x1.AccessibleDescription = "?????????"
        Me.PictureBox数学资知点x1.AccessibleName = "!!!!!!!!!!111"
        Me.PictureBox数学资知点x1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点x1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox数学资知点x1.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点x1.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox数学资知点x1.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox数学资知点x1.Name = "PictureBox数学资知点x1"
        Me.PictureBox数学资知点x1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点x1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点x1.TabIndex = 150
        Me.PictureBox数学资知点x1.TabStop = False
        UltraToolTipInfo1.ToolTipImage = Infragistics.Win.ToolTipImage.None
        UltraToolTipInfo1.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo1.ToolTipTitle = "一年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点x1, UltraToolTipInfo1)
        '
        'PictureBox语文资知点x1
        '
        Me.PictureBox语文资知点x1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点x1.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点x1.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox语文资知点x1.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox语文资知点x1.Name = "PictureBox语文资知点x1"
        Me.PictureBox语文资知点x1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点x1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点x1.TabIndex = 149
        Me.PictureBox语文资知点x1.TabStop = False
        UltraToolTipInfo2.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo2.ToolTipTitle = "一年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点x1, UltraToolTipInfo2)
        '
        'UltraTilePanel10
        '
        Me.UltraTilePanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel10.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel10.Name = "UltraTilePanel10"
        Me.UltraTilePanel10.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel10.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel10.TabIndex = 0
        Me.UltraTilePanel10.Tiles.Add(Me.UltraTile10)
        '
        'UltraTile10
        '
        Me.UltraTile10.Caption = "最新知知点"
        Me.UltraTile10.Control = Me.UltraGrid一年级
        Me.UltraTile10.Controls.Add(Me.UltraGrid一年级)
        Me.UltraTile10.Name = "UltraTile10"
        Me.UltraTile10.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile10.TabIndex = 0
        '
        'UltraGrid一年级
        '
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid一年级.DisplayLayout.Appearance = Appearance1
        Me.UltraGrid一年级.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid一年级.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid一年级.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid一年级.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.UltraGrid一年级.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid一年级.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid一年级.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.SystemColors.Highlight
        Appearance6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid一年级.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.UltraGrid一年级.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid一年级.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid一年级.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid一年级.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid一年级.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid一年级.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid一年级.DisplayLayout.Override.CellAppearance = Appearance8
        Me.UltraGrid一年级.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid一年级.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid一年级.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid一年级.DisplayLayout.Override.GroupByRowAppearance = Appearance9
        Appearance10.TextHAlignAsString = "Left"
        Me.UltraGrid一年级.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.UltraGrid一年级.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.UltraGrid一年级.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid一年级.DisplayLayout.Override.RowAppearance = Appearance11
        Me.UltraGrid一年级.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid一年级.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid一年级.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.UltraGrid一年级.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraGrid一年级.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid一年级.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid一年级.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid一年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid一年级.Name = "UltraGrid一年级"
        Me.UltraGrid一年级.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid一年级.TabIndex = 0
        Me.UltraGrid一年级.Text = "UltraGrid1"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.SplitContainer6)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(749, 666)
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.UltraTilePanel11)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.UltraTilePanel12)
        Me.SplitContainer6.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer6.SplitterDistance = 215
        Me.SplitContainer6.TabIndex = 121
        '
        'UltraTilePanel11
        '
        Me.UltraTilePanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel11.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel11.Name = "UltraTilePanel11"
        Me.UltraTilePanel11.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel11.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel11.TabIndex = 0
        Me.UltraTilePanel11.Tiles.Add(Me.UltraTile11)
        '
        'UltraTile11
        '
        Me.UltraTile11.Caption = "科目"
        Me.UltraTile11.Control = Me.UltraGroupBox二年极
        Me.UltraTile11.Controls.Add(Me.UltraGroupBox二年极)
        Me.UltraTile11.Name = "UltraTile11"
        Me.UltraTile11.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile11.TabIndex = 0
        '
        'UltraGroupBox二年极
        '
        Me.UltraGroupBox二年极.Controls.Add(Me.PictureBox数学资知点x2)
        Me.UltraGroupBox二年极.Controls.Add(Me.PictureBox语文资知点x2)
        Me.UltraGroupBox二年极.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox二年极.Name = "UltraGroupBox二年极"
        Me.UltraGroupBox二年极.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox二年极.TabIndex = 0
        Me.UltraGroupBox二年极.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'PictureBox数学资知点x2
        '
        Me.PictureBox数学资知点x2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点x2.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点x2.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox数学资知点x2.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox数学资知点x2.Name = "PictureBox数学资知点x2"
        Me.PictureBox数学资知点x2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点x2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点x2.TabIndex = 150
        Me.PictureBox数学资知点x2.TabStop = False
        UltraToolTipInfo3.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo3.ToolTipTitle = "二年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点x2, UltraToolTipInfo3)
        '
        'PictureBox语文资知点x2
        '
        Me.PictureBox语文资知点x2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点x2.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点x2.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox语文资知点x2.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox语文资知点x2.Name = "PictureBox语文资知点x2"
        Me.PictureBox语文资知点x2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点x2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点x2.TabIndex = 149
        Me.PictureBox语文资知点x2.TabStop = False
        UltraToolTipInfo4.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo4.ToolTipTitle = "二年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点x2, UltraToolTipInfo4)
        '
        'UltraTilePanel12
        '
        Me.UltraTilePanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel12.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel12.Name = "UltraTilePanel12"
        Me.UltraTilePanel12.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel12.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel12.TabIndex = 0
        Me.UltraTilePanel12.Tiles.Add(Me.UltraTile12)
        '
        'UltraTile12
        '
        Me.UltraTile12.Caption = "最新知知点"
        Me.UltraTile12.Control = Me.UltraGrid二年极
        Me.UltraTile12.Controls.Add(Me.UltraGrid二年极)
        Me.UltraTile12.Name = "UltraTile12"
        Me.UltraTile12.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile12.TabIndex = 0
        '
        'UltraGrid二年极
        '
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid二年极.DisplayLayout.Appearance = Appearance13
        Me.UltraGrid二年极.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid二年极.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid二年极.DisplayLayout.GroupByBox.Appearance = Appearance14
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid二年极.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance15
        Me.UltraGrid二年极.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance16.BackColor2 = System.Drawing.SystemColors.Control
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid二年极.DisplayLayout.GroupByBox.PromptAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid二年极.DisplayLayout.Override.ActiveCellAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.SystemColors.Highlight
        Appearance18.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid二年极.DisplayLayout.Override.ActiveRowAppearance = Appearance18
        Me.UltraGrid二年极.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid二年极.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid二年极.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid二年极.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid二年极.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid二年极.DisplayLayout.Override.CardAreaAppearance = Appearance19
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Appearance20.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid二年极.DisplayLayout.Override.CellAppearance = Appearance20
        Me.UltraGrid二年极.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid二年极.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid二年极.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance21.BackColor = System.Drawing.SystemColors.Control
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid二年极.DisplayLayout.Override.GroupByRowAppearance = Appearance21
        Appearance22.TextHAlignAsString = "Left"
        Me.UltraGrid二年极.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.UltraGrid二年极.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.UltraGrid二年极.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid二年极.DisplayLayout.Override.RowAppearance = Appearance23
        Me.UltraGrid二年极.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid二年极.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid二年极.DisplayLayout.Override.TemplateAddRowAppearance = Appearance24
        Me.UltraGrid二年极.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraGrid二年极.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid二年极.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid二年极.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid二年极.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid二年极.Name = "UltraGrid二年极"
        Me.UltraGrid二年极.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid二年极.TabIndex = 0
        Me.UltraGrid二年极.Text = "UltraGrid1"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.SplitContainer7)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(749, 666)
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.UltraTilePanel13)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.UltraTilePanel14)
        Me.SplitContainer7.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer7.SplitterDistance = 215
        Me.SplitContainer7.TabIndex = 122
        '
        'UltraTilePanel13
        '
        Me.UltraTilePanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel13.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel13.Name = "UltraTilePanel13"
        Me.UltraTilePanel13.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel13.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel13.TabIndex = 0
        Me.UltraTilePanel13.Tiles.Add(Me.UltraTile14)
        '
        'UltraTile14
        '
        Me.UltraTile14.Caption = "科目"
        Me.UltraTile14.Control = Me.UltraGroupBox三年级
        Me.UltraTile14.Controls.Add(Me.UltraGroupBox三年级)
        Me.UltraTile14.Name = "UltraTile14"
        Me.UltraTile14.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile14.TabIndex = 0
        '
        'UltraGroupBox三年级
        '
        Me.UltraGroupBox三年级.Controls.Add(Me.PictureBox英语资知点x3)
        Me.UltraGroupBox三年级.Controls.Add(Me.PictureBox数学资知点x3)
        Me.UltraGroupBox三年级.Controls.Add(Me.PictureBox语文资知点x3)
        Me.UltraGroupBox三年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox三年级.Name = "UltraGroupBox三年级"
        Me.UltraGroupBox三年级.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox三年级.TabIndex = 0
        Me.UltraGroupBox三年级.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'PictureBox英语资知点x3
        '
        Me.PictureBox英语资知点x3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点x3.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点x3.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox英语资知点x3.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox英语资知点x3.Name = "PictureBox英语资知点x3"
        Me.PictureBox英语资知点x3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点x3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点x3.TabIndex = 151
        Me.PictureBox英语资知点x3.TabStop = False
        UltraToolTipInfo5.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span>"
        UltraToolTipInfo5.ToolTipTitle = "三年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点x3, UltraToolTipInfo5)
        '
        'PictureBox数学资知点x3
        '
        Me.PictureBox数学资知点x3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点x3.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点x3.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox数学资知点x3.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox数学资知点x3.Name = "PictureBox数学资知点x3"
        Me.PictureBox数学资知点x3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点x3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点x3.TabIndex = 150
        Me.PictureBox数学资知点x3.TabStop = False
        UltraToolTipInfo6.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo6.ToolTipTitle = "三年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点x3, UltraToolTipInfo6)
        '
        'PictureBox语文资知点x3
        '
        Me.PictureBox语文资知点x3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点x3.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点x3.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox语文资知点x3.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox语文资知点x3.Name = "PictureBox语文资知点x3"
        Me.PictureBox语文资知点x3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点x3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点x3.TabIndex = 149
        Me.PictureBox语文资知点x3.TabStop = False
        UltraToolTipInfo7.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span>"
        UltraToolTipInfo7.ToolTipTitle = "三年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点x3, UltraToolTipInfo7)
        '
        'UltraTilePanel14
        '
        Me.UltraTilePanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel14.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel14.Name = "UltraTilePanel14"
        Me.UltraTilePanel14.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel14.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel14.TabIndex = 0
        Me.UltraTilePanel14.Tiles.Add(Me.UltraTile15)
        '
        'UltraTile15
        '
        Me.UltraTile15.Caption = "最新知知点"
        Me.UltraTile15.Control = Me.UltraGrid三年级
        Me.UltraTile15.Controls.Add(Me.UltraGrid三年级)
        Me.UltraTile15.Name = "UltraTile15"
        Me.UltraTile15.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile15.TabIndex = 0
        '
        'UltraGrid三年级
        '
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid三年级.DisplayLayout.Appearance = Appearance25
        Me.UltraGrid三年级.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid三年级.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance26.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid三年级.DisplayLayout.GroupByBox.Appearance = Appearance26
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid三年级.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance27
        Me.UltraGrid三年级.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance28.BackColor2 = System.Drawing.SystemColors.Control
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid三年级.DisplayLayout.GroupByBox.PromptAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid三年级.DisplayLayout.Override.ActiveCellAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.SystemColors.Highlight
        Appearance30.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid三年级.DisplayLayout.Override.ActiveRowAppearance = Appearance30
        Me.UltraGrid三年级.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid三年级.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid三年级.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid三年级.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid三年级.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid三年级.DisplayLayout.Override.CardAreaAppearance = Appearance31
        Appearance32.BorderColor = System.Drawing.Color.Silver
        Appearance32.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid三年级.DisplayLayout.Override.CellAppearance = Appearance32
        Me.UltraGrid三年级.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid三年级.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid三年级.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance33.BackColor = System.Drawing.SystemColors.Control
        Appearance33.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance33.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance33.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid三年级.DisplayLayout.Override.GroupByRowAppearance = Appearance33
        Appearance34.TextHAlignAsString = "Left"
        Me.UltraGrid三年级.DisplayLayout.Override.HeaderAppearance = Appearance34
        Me.UltraGrid三年级.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.UltraGrid三年级.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid三年级.DisplayLayout.Override.RowAppearance = Appearance35
        Me.UltraGrid三年级.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid三年级.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance36.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid三年级.DisplayLayout.Override.TemplateAddRowAppearance = Appearance36
        Me.UltraGrid三年级.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraGrid三年级.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid三年级.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid三年级.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid三年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid三年级.Name = "UltraGrid三年级"
        Me.UltraGrid三年级.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid三年级.TabIndex = 0
        Me.UltraGrid三年级.Text = "UltraGrid1"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.SplitContainer8)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(749, 666)
        '
        'SplitContainer8
        '
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer8.Name = "SplitContainer8"
        Me.SplitContainer8.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.UltraTilePanel15)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.UltraTilePanel16)
        Me.SplitContainer8.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer8.SplitterDistance = 215
        Me.SplitContainer8.TabIndex = 123
        '
        'UltraTilePanel15
        '
        Me.UltraTilePanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel15.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel15.Name = "UltraTilePanel15"
        Me.UltraTilePanel15.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel15.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel15.TabIndex = 0
        Me.UltraTilePanel15.Tiles.Add(Me.UltraTile16)
        '
        'UltraTile16
        '
        Me.UltraTile16.Caption = "科目"
        Me.UltraTile16.Control = Me.UltraGroupBox四年级
        Me.UltraTile16.Controls.Add(Me.UltraGroupBox四年级)
        Me.UltraTile16.Name = "UltraTile16"
        Me.UltraTile16.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile16.TabIndex = 0
        '
        'UltraGroupBox四年级
        '
        Me.UltraGroupBox四年级.Controls.Add(Me.PictureBox物理资知点X4)
        Me.UltraGroupBox四年级.Controls.Add(Me.PictureBox英语资知点x4)
        Me.UltraGroupBox四年级.Controls.Add(Me.PictureBox数学资知点x4)
        Me.UltraGroupBox四年级.Controls.Add(Me.PictureBox语文资知点x4)
        Me.UltraGroupBox四年级.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox四年级.Name = "UltraGroupBox四年级"
        Me.UltraGroupBox四年级.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox四年级.TabIndex = 0
        Me.UltraGroupBox四年级.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'PictureBox物理资知点X4
        '
        Me.PictureBox物理资知点X4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点X4.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点X4.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox物理资知点X4.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox物理资知点X4.Name = "PictureBox物理资知点X4"
        Me.PictureBox物理资知点X4.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点X4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点X4.TabIndex = 136
        Me.PictureBox物理资知点X4.TabStop = False
        UltraToolTipInfo8.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span>"
        UltraToolTipInfo8.ToolTipTitle = "四年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点X4, UltraToolTipInfo8)
        '
        'PictureBox英语资知点x4
        '
        Me.PictureBox英语资知点x4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点x4.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点x4.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox英语资知点x4.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox英语资知点x4.Name = "PictureBox英语资知点x4"
        Me.PictureBox英语资知点x4.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点x4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点x4.TabIndex = 135
        Me.PictureBox英语资知点x4.TabStop = False
        UltraToolTipInfo9.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span>"
        UltraToolTipInfo9.ToolTipTitle = "四年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点x4, UltraToolTipInfo9)
        '
        'PictureBox数学资知点x4
        '
        Me.PictureBox数学资知点x4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点x4.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点x4.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox数学资知点x4.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox数学资知点x4.Name = "PictureBox数学资知点x4"
        Me.PictureBox数学资知点x4.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点x4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点x4.TabIndex = 134
        Me.PictureBox数学资知点x4.TabStop = False
        UltraToolTipInfo10.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span>"
        UltraToolTipInfo10.ToolTipTitle = "四年级"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点x4, UltraToolTipInfo10)
        '
        'PictureBox语文资知点x4
        '
        Me.PictureBox语文资知点x4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点x4.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点x4.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave

    End Sub

End Class
