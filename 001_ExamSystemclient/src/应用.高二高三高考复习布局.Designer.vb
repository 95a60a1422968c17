Partial Class 应用
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance222 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance224 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance226 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance227 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance231 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance232 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTilePanel7)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.UltraTilePanel8)
        Me.SplitContainer4.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer4.SplitterDistance = 215
        Me.SplitContainer4.TabIndex = 119
        '
        'UltraTilePanel7
        '
        Me.UltraTilePanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel7.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel7.Name = "UltraTilePanel7"
        Me.UltraTilePanel7.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel7.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel7.TabIndex = 0
        Me.UltraTilePanel7.Tiles.Add(Me.UltraTile7)
        '
        'UltraTile7
        '
        Me.UltraTile7.Caption = "科目"
        Me.UltraTile7.Control = Me.UltraGroupBox高二
        Me.UltraTile7.Controls.Add(Me.UltraGroupBox高二)
        Me.UltraTile7.Name = "UltraTile7"
        Me.UltraTile7.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile7.TabIndex = 0
        '
        'UltraGroupBox高二
        '
        Me.UltraGroupBox高二.Controls.Add(Me.PictureBox地理资知点G2)
        Me.UltraGroupBox高二.Controls.Add(Me.PictureBox生物资知点G2)
        Me.UltraGroupBox高二.Controls.Add(Me.PictureBox历史资知点G2)
        Me.UltraGroupBox高二.Controls.Add(Me.PictureBox化学资知点G2)
        Me.UltraGroupBox高二.Controls.Add(Me.PictureBox物理资知点G2)
        Me.UltraGroupBox高二.Controls.Add(Me.PictureBox政治资知点G2)
        Me.UltraGroupBox高二.Controls.Add(Me.PictureBox英语资知点G2)
        Me.UltraGroupBox高二.Controls.Add(Me.PictureBox数学资知点G2)
        Me.UltraGroupBox高二.Controls.Add(Me.PictureBox语文资知点G2)
        Me.UltraGroupBox高二.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox高二.Name = "UltraGroupBox高二"
        Me.UltraGroupBox高二.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox高二.TabIndex = 0
        Me.UltraGroupBox高二.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'PictureBox地理资知点G2
        '
        Me.PictureBox地理资知点G2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox地理资知点G2.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox地理资知点G2.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox地理资知点G2.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox地理资知点G2.Name = "PictureBox地理资知点G2"
        Me.PictureBox地理资知点G2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox地理资知点G2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox地理资知点G2.TabIndex = 107
        Me.PictureBox地理资知点G2.TabStop = False
        Dim UltraToolTipInfo8161 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高二", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8161.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">地理</span" & _
    ">"
        UltraToolTipInfo8161.ToolTipTitle = "高二"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox地理资知点G2, UltraToolTipInfo8161)
        '
        'PictureBox生物资知点G2
        '
        Me.PictureBox生物资知点G2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox生物资知点G2.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox生物资知点G2.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox生物资知点G2.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox生物资知点G2.Name = "PictureBox生物资知点G2"
        Me.PictureBox生物资知点G2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox生物资知点G2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox生物资知点G2.TabIndex = 106
        Me.PictureBox生物资知点G2.TabStop = False
        Dim UltraToolTipInfo8162 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高二", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8162.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">生物</span" & _
    ">"
        UltraToolTipInfo8162.ToolTipTitle = "高二"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox生物资知点G2, UltraToolTipInfo8162)
        '
        'PictureBox历史资知点G2
        '
        Me.PictureBox历史资知点G2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox历史资知点G2.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox历史资知点G2.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox历史资知点G2.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox历史资知点G2.Name = "PictureBox历史资知点G2"
        Me.PictureBox历史资知点G2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox历史资知点G2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox历史资知点G2.TabIndex = 105
        Me.PictureBox历史资知点G2.TabStop = False
        Dim UltraToolTipInfo8163 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高二", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8163.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">历史</span" & _
    ">"
        UltraToolTipInfo8163.ToolTipTitle = "高二"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox历史资知点G2, UltraToolTipInfo8163)
        '
        'PictureBox化学资知点G2
        '
        Me.PictureBox化学资知点G2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox化学资知点G2.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox化学资知点G2.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox化学资知点G2.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox化学资知点G2.Name = "PictureBox化学资知点G2"
        Me.PictureBox化学资知点G2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox化学资知点G2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox化学资知点G2.TabIndex = 104
        Me.PictureBox化学资知点G2.TabStop = False
        Dim UltraToolTipInfo8164 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高二", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8164.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">化学</span" & _
    ">"
        UltraToolTipInfo8164.ToolTipTitle = "高二"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox化学资知点G2, UltraToolTipInfo8164)
        '
        'PictureBox物理资知点G2
        '
        Me.PictureBox物理资知点G2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点G2.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点G2.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox物理资知点G2.Location = New System.Drawing.Point(308, 5)
        Me.PictureBox物理资知点G2.Name = "PictureBox物理资知点G2"
        Me.PictureBox物理资知点G2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点G2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点G2.TabIndex = 103
        Me.PictureBox物理资知点G2.TabStop = False
        Dim UltraToolTipInfo8165 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高二", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8165.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span" & _
    ">"
        UltraToolTipInfo8165.ToolTipTitle = "高二"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点G2, UltraToolTipInfo8165)
        '
        'PictureBox政治资知点G2
        '
        Me.PictureBox政治资知点G2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox政治资知点G2.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox政治资知点G2.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox政治资知点G2.Location = New System.Drawing.Point(383, 5)
        Me.PictureBox政治资知点G2.Name = "PictureBox政治资知点G2"
        Me.PictureBox政治资知点G2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox政治资知点G2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox政治资知点G2.TabIndex = 102
        Me.PictureBox政治资知点G2.TabStop = False
        Dim UltraToolTipInfo8166 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高二", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8166.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">政治</span" & _
    ">"
        UltraToolTipInfo8166.ToolTipTitle = "高二"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox政治资知点G2, UltraToolTipInfo8166)
        '
        'PictureBox英语资知点G2
        '
        Me.PictureBox英语资知点G2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点G2.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点G2.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox英语资知点G2.Location = New System.Drawing.Point(458, 5)
        Me.PictureBox英语资知点G2.Name = "PictureBox英语资知点G2"
        Me.PictureBox英语资知点G2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点G2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点G2.TabIndex = 101
        Me.PictureBox英语资知点G2.TabStop = False
        Dim UltraToolTipInfo8167 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高二", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8167.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span" & _
    ">"
        UltraToolTipInfo8167.ToolTipTitle = "高二"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点G2, UltraToolTipInfo8167)
        '
        'PictureBox数学资知点G2
        '
        Me.PictureBox数学资知点G2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点G2.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点G2.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox数学资知点G2.Location = New System.Drawing.Point(533, 5)
        Me.PictureBox数学资知点G2.Name = "PictureBox数学资知点G2"
        Me.PictureBox数学资知点G2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点G2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点G2.TabIndex = 100
        Me.PictureBox数学资知点G2.TabStop = False
        Dim UltraToolTipInfo8168 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高二", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8168.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span" & _
    ">"
        UltraToolTipInfo8168.ToolTipTitle = "高二"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点G2, UltraToolTipInfo8168)
        '
        'PictureBox语文资知点G2
        '
        Me.PictureBox语文资知点G2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点G2.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点G2.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox语文资知点G2.Location = New System.Drawing.Point(608, 5)
        Me.PictureBox语文资知点G2.Name = "PictureBox语文资知点G2"
        Me.PictureBox语文资知点G2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点G2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点G2.TabIndex = 99
        Me.PictureBox语文资知点G2.TabStop = False
        Dim UltraToolTipInfo8169 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高二", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8169.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span" & _
    ">"
        UltraToolTipInfo8169.ToolTipTitle = "高二"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点G2, UltraToolTipInfo8169)
        '
        'UltraTilePanel8
        '
        Me.UltraTilePanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel8.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel8.Name = "UltraTilePanel8"
        Me.UltraTilePanel8.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel8.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel8.TabIndex = 0
        Me.UltraTilePanel8.Tiles.Add(Me.UltraTile8)
        '
        'UltraTile8
        '
        Me.UltraTile8.Caption = "最新知知点"
        Me.UltraTile8.Control = Me.UltraGrid高二
        Me.UltraTile8.Controls.Add(Me.UltraGrid高二)
        Me.UltraTile8.Name = "UltraTile8"
        Me.UltraTile8.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile8.TabIndex = 0
        '
        'UltraGrid高二
        '
        Appearance221.BackColor = System.Drawing.SystemColors.Window
        Appearance221.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid高二.DisplayLayout.Appearance = Appearance221
        Me.UltraGrid高二.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid高二.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance222.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance222.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance222.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance222.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid高二.DisplayLayout.GroupByBox.Appearance = Appearance222
        Appearance223.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid高二.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance223
        Me.UltraGrid高二.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance224.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance224.BackColor2 = System.Drawing.SystemColors.Control
        Appearance224.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance224.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid高二.DisplayLayout.GroupByBox.PromptAppearance = Appearance224
        Appearance225.BackColor = System.Drawing.SystemColors.Window
        Appearance225.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid高二.DisplayLayout.Override.ActiveCellAppearance = Appearance225
        Appearance226.BackColor = System.Drawing.SystemColors.Highlight
        Appearance226.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid高二.DisplayLayout.Override.ActiveRowAppearance = Appearance226
        Me.UltraGrid高二.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraGrid高二.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid高二.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid高二.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid高二.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance227.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid高二.DisplayLayout.Override.CardAreaAppearance = Appearance227
        Appearance228.BorderColor = System.Drawing.Color.Silver
        Appearance228.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid高二.DisplayLayout.Override.CellAppearance = Appearance228
        Me.UltraGrid高二.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid高二.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid高二.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance229.BackColor = System.Drawing.SystemColors.Control
        Appearance229.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance229.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance229.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance229.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid高二.DisplayLayout.Override.GroupByRowAppearance = Appearance229
        Appearance230.TextHAlignAsString = "Left"
        Me.UltraGrid高二.DisplayLayout.Override.HeaderAppearance = Appearance230
        Me.UltraGrid高二.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid高二.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance231.BackColor = System.Drawing.SystemColors.Window
        Appearance231.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid高二.DisplayLayout.Override.RowAppearance = Appearance231
        Me.UltraGrid高二.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid高二.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance232.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid高二.DisplayLayout.Override.TemplateAddRowAppearance = Appearance232
        Me.UltraGrid高二.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid高二.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid高二.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid高二.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid高二.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid高二.Name = "UltraGrid高二"
        Me.UltraGrid高二.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid高二.TabIndex = 0
        Me.UltraGrid高二.Text = "UltraGrid1"
        '
        'UltraTabPageControl14
        '
        Me.UltraTabPageControl14.Controls.Add(Me.SplitContainer2)
        Me.UltraTabPageControl14.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl14.Name = "UltraTabPageControl14"
        Me.UltraTabPageControl14.Size = New System.Drawing.Size(749, 666)
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.UltraTilePanel4)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraTilePanel3)
        Me.SplitContainer2.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer2.SplitterDistance = 215
        Me.SplitContainer2.TabIndex = 117
        '
        'UltraTilePanel4
        '
        Me.UltraTilePanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel4.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel4.Name = "UltraTilePanel4"
        Me.UltraTilePanel4.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel4.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel4.TabIndex = 0
        Me.UltraTilePanel4.Tiles.Add(Me.高三科目)
        '
        '高三科目
        '
        Me.高三科目.Caption = "科目"
        Me.高三科目.Control = Me.UltraGroupBox高三
        Me.高三科目.Controls.Add(Me.UltraGroupBox高三)
        Me.高三科目.Name = "高三科目"
        Me.高三科目.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.高三科目.TabIndex = 0
        '
        'UltraGroupBox高三
        '
        Me.UltraGroupBox高三.Controls.Add(Me.PictureBox地理资知点G3)
        Me.UltraGroupBox高三.Controls.Add(Me.PictureBox生物资知点G3)
        Me.UltraGroupBox高三.Controls.Add(Me.PictureBox历史资知点G3)
        Me.UltraGroupBox高三.Controls.Add(Me.PictureBox化学资知点G3)
        Me.UltraGroupBox高三.Controls.Add(Me.PictureBox物理资知点G3)
        Me.UltraGroupBox高三.Controls.Add(Me.PictureBox政治资知点G3)
        Me.UltraGroupBox高三.Controls.Add(Me.PictureBox英语资知点G3)
        Me.UltraGroupBox高三.Controls.Add(Me.PictureBox数学资知点G3)
        Me.UltraGroupBox高三.Controls.Add(Me.PictureBox语文资知点G3)
        Me.UltraGroupBox高三.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox高三.Name = "UltraGroupBox高三"
        Me.UltraGroupBox高三.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox高三.TabIndex = 0
        Me.UltraGroupBox高三.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'PictureBox地理资知点G3
        '
        Me.PictureBox地理资知点G3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox地理资知点G3.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox地理资知点G3.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox地理资知点G3.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox地理资知点G3.Name = "PictureBox地理资知点G3"
        Me.PictureBox地理资知点G3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox地理资知点G3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox地理资知点G3.TabIndex = 107
        Me.PictureBox地理资知点G3.TabStop = False
        Dim UltraToolTipInfo8170 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高三", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8170.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">地理</span" & _
    ">"
        UltraToolTipInfo8170.ToolTipTitle = "高三"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox地理资知点G3, UltraToolTipInfo8170)
        '
        'PictureBox生物资知点G3
        '
        Me.PictureBox生物资知点G3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox生物资知点G3.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox生物资知点G3.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox生物资知点G3.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox生物资知点G3.Name = "PictureBox生物资知点G3"
        Me.PictureBox生物资知点G3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox生物资知点G3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox生物资知点G3.TabIndex = 106
        Me.PictureBox生物资知点G3.TabStop = False
        Dim UltraToolTipInfo8171 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高三", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8171.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">生物</span" & _
    ">"
        UltraToolTipInfo8171.ToolTipTitle = "高三"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox生物资知点G3, UltraToolTipInfo8171)
        '
        'PictureBox历史资知点G3
        '
        Me.PictureBox历史资知点G3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox历史资知点G3.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox历史资知点G3.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox历史资知点G3.Location = New System.Drawing.Point(158, 5)
        Me.PictureBox历史资知点G3.Name = "PictureBox历史资知点G3"
        Me.PictureBox历史资知点G3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox历史资知点G3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox历史资知点G3.TabIndex = 105
        Me.PictureBox历史资知点G3.TabStop = False
        Dim UltraToolTipInfo8172 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高三", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8172.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">历史</span" & _
    ">"
        UltraToolTipInfo8172.ToolTipTitle = "高三"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox历史资知点G3, UltraToolTipInfo8172)
        '
        'PictureBox化学资知点G3
        '
        Me.PictureBox化学资知点G3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox化学资知点G3.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox化学资知点G3.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox化学资知点G3.Location = New System.Drawing.Point(233, 5)
        Me.PictureBox化学资知点G3.Name = "PictureBox化学资知点G3"
        Me.PictureBox化学资知点G3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox化学资知点G3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox化学资知点G3.TabIndex = 104
        Me.PictureBox化学资知点G3.TabStop = False
        Dim UltraToolTipInfo8173 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高三", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8173.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">化学</span" & _
    ">"
        UltraToolTipInfo8173.ToolTipTitle = "高三"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox化学资知点G3, UltraToolTipInfo8173)
        '
        'PictureBox物理资知点G3
        '
        Me.PictureBox物理资知点G3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox物理资知点G3.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox物理资知点G3.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox物理资知点G3.Location = New System.Drawing.Point(308, 5)
        Me.PictureBox物理资知点G3.Name = "PictureBox物理资知点G3"
        Me.PictureBox物理资知点G3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox物理资知点G3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox物理资知点G3.TabIndex = 103
        Me.PictureBox物理资知点G3.TabStop = False
        Dim UltraToolTipInfo8174 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高三", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8174.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">物理</span" & _
    ">"
        UltraToolTipInfo8174.ToolTipTitle = "高三"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox物理资知点G3, UltraToolTipInfo8174)
        '
        'PictureBox政治资知点G3
        '
        Me.PictureBox政治资知点G3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox政治资知点G3.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox政治资知点G3.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox政治资知点G3.Location = New System.Drawing.Point(383, 5)
        Me.PictureBox政治资知点G3.Name = "PictureBox政治资知点G3"
        Me.PictureBox政治资知点G3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox政治资知点G3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox政治资知点G3.TabIndex = 102
        Me.PictureBox政治资知点G3.TabStop = False
        Dim UltraToolTipInfo8175 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高三", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8175.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">政治</span" & _
    ">"
        UltraToolTipInfo8175.ToolTipTitle = "高三"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox政治资知点G3, UltraToolTipInfo8175)
        '
        'PictureBox英语资知点G3
        '
        Me.PictureBox英语资知点G3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox英语资知点G3.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox英语资知点G3.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox英语资知点G3.Location = New System.Drawing.Point(458, 5)
        Me.PictureBox英语资知点G3.Name = "PictureBox英语资知点G3"
        Me.PictureBox英语资知点G3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox英语资知点G3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox英语资知点G3.TabIndex = 101
        Me.PictureBox英语资知点G3.TabStop = False
        Dim UltraToolTipInfo8176 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高三", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8176.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">英语</span" & _
    ">"
        UltraToolTipInfo8176.ToolTipTitle = "高三"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox英语资知点G3, UltraToolTipInfo8176)
        '
        'PictureBox数学资知点G3
        '
        Me.PictureBox数学资知点G3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox数学资知点G3.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox数学资知点G3.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox数学资知点G3.Location = New System.Drawing.Point(533, 5)
        Me.PictureBox数学资知点G3.Name = "PictureBox数学资知点G3"
        Me.PictureBox数学资知点G3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox数学资知点G3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox数学资知点G3.TabIndex = 100
        Me.PictureBox数学资知点G3.TabStop = False
        Dim UltraToolTipInfo8177 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高三", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8177.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">数学</span" & _
    ">"
        UltraToolTipInfo8177.ToolTipTitle = "高三"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox数学资知点G3, UltraToolTipInfo8177)
        '
        'PictureBox语文资知点G3
        '
        Me.PictureBox语文资知点G3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox语文资知点G3.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox语文资知点G3.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox语文资知点G3.Location = New System.Drawing.Point(608, 5)
        Me.PictureBox语文资知点G3.Name = "PictureBox语文资知点G3"
        Me.PictureBox语文资知点G3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox语文资知点G3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox语文资知点G3.TabIndex = 99
        Me.PictureBox语文资知点G3.TabStop = False
        Dim UltraToolTipInfo8178 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高三", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8178.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">语文</span" & _
    ">"
        UltraToolTipInfo8178.ToolTipTitle = "高三"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox语文资知点G3, UltraToolTipInfo8178)
        '
        'UltraTilePanel3
        '
        Me.UltraTilePanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel3.Name = "UltraTilePanel3"
        Me.UltraTilePanel3.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel3.Size = New System.Drawing.Size(749, 447)
        Me.UltraTilePanel3.TabIndex = 0
        Me.UltraTilePanel3.Tiles.Add(Me.UltraTile3)
        '
        'UltraTile3
        '
        Me.UltraTile3.Caption = "最新知知点"
        Me.UltraTile3.Control = Me.UltraGrid高三
        Me.UltraTile3.Controls.Add(Me.UltraGrid高三)
        Me.UltraTile3.Name = "UltraTile3"
        Me.UltraTile3.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile3.TabIndex = 0
        '
        'UltraGrid高三
        '
        Appearance161.BackColor = System.Drawing.SystemColors.Window
        Appearance161.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid高三.DisplayLayout.Appearance = Appearance161
        Me.UltraGrid高三.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid高三.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance162.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance162.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance162.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance162.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid高三.DisplayLayout.GroupByBox.Appearance = Appearance162
        Appearance163.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid高三.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance163
        Me.UltraGrid高三.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance164.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance164.BackColor2 = System.Drawing.SystemColors.Control
        Appearance164.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance164.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid高三.DisplayLayout.GroupByBox.PromptAppearance = Appearance164
        Appearance165.BackColor = System.Drawing.SystemColors.Window
        Appearance165.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid高三.DisplayLayout.Override.ActiveCellAppearance = Appearance165
        Appearance166.BackColor = System.Drawing.SystemColors.Highlight
        Appearance166.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid高三.DisplayLayout.Override.ActiveRowAppearance = Appearance166
        Me.UltraGrid高三.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraGrid高三.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid高三.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid高三.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid高三.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance167.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid高三.DisplayLayout.Override.CardAreaAppearance = Appearance167
        Appearance168.BorderColor = System.Drawing.Color.Silver
        Appearance168.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid高三.DisplayLayout.Override.CellAppearance = Appearance168
        Me.UltraGrid高三.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid高三.DisplayLayout.Override.CellPadding = 0
        Me.UltraGrid高三.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance169.BackColor = System.Drawing.SystemColors.Control
        Appearance169.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance169.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance169.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance169.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid高三.DisplayLayout.Override.GroupByRowAppearance = Appearance169
        Appearance170.TextHAlignAsString = "Left"
        Me.UltraGrid高三.DisplayLayout.Override.HeaderAppearance = Appearance170
        Me.UltraGrid高三.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid高三.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance171.BackColor = System.Drawing.SystemColors.Window
        Appearance171.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid高三.DisplayLayout.Override.RowAppearance = Appearance171
        Me.UltraGrid高三.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid高三.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance172.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid高三.DisplayLayout.Override.TemplateAddRowAppearance = Appearance172
        Me.UltraGrid高三.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid高三.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid高三.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid高三.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid高三.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid高三.Name = "UltraGrid高三"
        Me.UltraGrid高三.Size = New System.Drawing.Size(729, 409)
        Me.UltraGrid高三.TabIndex = 0
        Me.UltraGrid高三.Text = "UltraGrid1"
        '
        'UltraTabPageControl15
        '
        Me.UltraTabPageControl15.Controls.Add(Me.SplitContainer3)
        Me.UltraTabPageControl15.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl15.Name = "UltraTabPageControl15"
        Me.UltraTabPageControl15.Size = New System.Drawing.Size(749, 666)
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
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTilePanel5)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.UltraTilePanel6)
        Me.SplitContainer3.Size = New System.Drawing.Size(749, 666)
        Me.SplitContainer3.SplitterDistance = 215
        Me.SplitContainer3.TabIndex = 118
        '
        'UltraTilePanel5
        '
        Me.UltraTilePanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel5.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel5.Name = "UltraTilePanel5"
        Me.UltraTilePanel5.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel5.Size = New System.Drawing.Size(749, 215)
        Me.UltraTilePanel5.TabIndex = 0
        Me.UltraTilePanel5.Tiles.Add(Me.UltraTile5)
        '
        'UltraTile5
        '
        Me.UltraTile5.Caption = "科目"
        Me.UltraTile5.Control = Me.UltraGroupBox高考复习
        Me.UltraTile5.Controls.Add(Me.UltraGroupBox高考复习)
        Me.UltraTile5.Name = "UltraTile5"
        Me.UltraTile5.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile5.TabIndex = 0
        '
        'UltraGroupBox高考复习
        '
        Me.UltraGroupBox高考复习.Controls.Add(Me.PictureBox地理资知点Gkfx)
        Me.UltraGroupBox高考复习.Controls.Add(Me.PictureBox生物资知点Gkfx)
        Me.UltraGroupBox高考复习.Controls.Add(Me.PictureBox历史资知点Gkfx)
        Me.UltraGroupBox高考复习.Controls.Add(Me.PictureBox化学资知点Gkfx)
        Me.UltraGroupBox高考复习.Controls.Add(Me.PictureBox物理资知点Gkfx)
        Me.UltraGroupBox高考复习.Controls.Add(Me.PictureBox政治资知点Gkfx)
        Me.UltraGroupBox高考复习.Controls.Add(Me.PictureBox英语资知点Gkfx)
        Me.UltraGroupBox高考复习.Controls.Add(Me.PictureBox数学资知点Gkfx)
        Me.UltraGroupBox高考复习.Controls.Add(Me.PictureBox语文资知点Gkfx)
        Me.UltraGroupBox高考复习.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox高考复习.Name = "UltraGroupBox高考复习"
        Me.UltraGroupBox高考复习.Size = New System.Drawing.Size(729, 177)
        Me.UltraGroupBox高考复习.TabIndex = 0
        Me.UltraGroupBox高考复习.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'PictureBox地理资知点Gkfx
        '
        Me.PictureBox地理资知点Gkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox地理资知点Gkfx.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox地理资知点Gkfx.Location = New System.Drawing.Point(8, 5)
        Me.PictureBox地理资知点Gkfx.Name = "PictureBox地理资知点Gkfx"
        Me.PictureBox地理资知点Gkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox地理资知点Gkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox地理资知点Gkfx.TabIndex = 125
        Me.PictureBox地理资知点Gkfx.TabStop = False
        Dim UltraToolTipInfo8179 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "高考复习", Infragistics.Win.DefaultableBoolean.[Default])
        UltraToolTipInfo8179.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-weight:bold; font-size:+10pt;"">地理</span" & _
    ">"
        UltraToolTipInfo8179.ToolTipTitle = "高考复习"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox地理资知点Gkfx, UltraToolTipInfo8179)
        '
        'PictureBox生物资知点Gkfx
        '
        Me.PictureBox生物资知点Gkfx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox生物资知点Gkfx.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox生物资知点Gkfx.Location = New System.Drawing.Point(83, 5)
        Me.PictureBox生物资知点Gkfx.Name = "PictureBox生物资知点Gkfx"
        Me.PictureBox生物资知点Gkfx.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox生物资知点Gkfx.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox生物资知点Gkfx.TabIndex = 124
        Me.PictureBox生物资知点Gkfx.TabStop = False
    End Sub

End Class
