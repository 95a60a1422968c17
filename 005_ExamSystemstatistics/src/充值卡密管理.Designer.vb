<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 充值卡密管理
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraMaskedEdit终止日期 = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.UltraMaskedEdit开始日期 = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.UltraButton保存退出 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTextEditor倍数 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraFormattedTextEditor备注 = New Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraCombo金额 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraButton重置密码 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor密码 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor卡号 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton生成卡密 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraGrid卡密 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.UltraTextEditor倍数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo金额, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor密码, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor卡号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        CType(Me.UltraGrid卡密, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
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
        Me.SplitContainer1.Size = New System.Drawing.Size(1172, 700)
        Me.SplitContainer1.SplitterDistance = 312
        Me.SplitContainer1.TabIndex = 0
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(312, 700)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "生成卡密"
        Me.UltraTile1.Control = Me.UltraPanel1
        Me.UltraTile1.Controls.Add(Me.UltraPanel1)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraMaskedEdit终止日期)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraMaskedEdit开始日期)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton保存退出)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor倍数)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraFormattedTextEditor备注)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel8)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraCombo金额)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton重置密码)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel4)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel3)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor密码)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor卡号)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton生成卡密)
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 18)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(292, 662)
        Me.UltraPanel1.TabIndex = 0
        '
        'UltraMaskedEdit终止日期
        '
        Me.UltraMaskedEdit终止日期.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime
        Me.UltraMaskedEdit终止日期.Enabled = False
        Me.UltraMaskedEdit终止日期.InputMask = "{LOC}yyyy年mm月dd日"
        Me.UltraMaskedEdit终止日期.Location = New System.Drawing.Point(75, 95)
        Me.UltraMaskedEdit终止日期.Name = "UltraMaskedEdit终止日期"
        Me.UltraMaskedEdit终止日期.Size = New System.Drawing.Size(204, 21)
        Me.UltraMaskedEdit终止日期.TabIndex = 24
        Me.UltraMaskedEdit终止日期.Text = "年月日"
        '
        'UltraMaskedEdit开始日期
        '
        Me.UltraMaskedEdit开始日期.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime
        Me.UltraMaskedEdit开始日期.Enabled = False
        Me.UltraMaskedEdit开始日期.InputMask = "{LOC}yyyy年mm月dd日"
        Me.UltraMaskedEdit开始日期.Location = New System.Drawing.Point(75, 70)
        Me.UltraMaskedEdit开始日期.Name = "UltraMaskedEdit开始日期"
        Me.UltraMaskedEdit开始日期.Size = New System.Drawing.Size(204, 21)
        Me.UltraMaskedEdit开始日期.TabIndex = 24
        Me.UltraMaskedEdit开始日期.Text = "年月日"
        '
        'UltraButton保存退出
        '
        Me.UltraButton保存退出.Location = New System.Drawing.Point(204, 275)
        Me.UltraButton保存退出.Name = "UltraButton保存退出"
        Me.UltraButton保存退出.Size = New System.Drawing.Size(75, 38)
        Me.UltraButton保存退出.TabIndex = 22
        Me.UltraButton保存退出.Text = "保存退出"
        '
        'UltraTextEditor倍数
        '
        Me.UltraTextEditor倍数.Location = New System.Drawing.Point(75, 41)
        Me.UltraTextEditor倍数.Name = "UltraTextEditor倍数"
        Me.UltraTextEditor倍数.ReadOnly = True
        Me.UltraTextEditor倍数.Size = New System.Drawing.Size(204, 21)
        Me.UltraTextEditor倍数.TabIndex = 21
        '
        'UltraLabel5
        '
        Me.UltraLabel5.AutoSize = True
        Me.UltraLabel5.Location = New System.Drawing.Point(34, 124)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel5.TabIndex = 20
        Me.UltraLabel5.Text = "备注:"
        '
        'UltraFormattedTextEditor备注
        '
        Me.UltraFormattedTextEditor备注.Enabled = False
        Me.UltraFormattedTextEditor备注.Location = New System.Drawing.Point(75, 124)
        Me.UltraFormattedTextEditor备注.Name = "UltraFormattedTextEditor备注"
        Me.UltraFormattedTextEditor备注.Size = New System.Drawing.Size(204, 145)
        Me.UltraFormattedTextEditor备注.TabIndex = 19
        Me.UltraFormattedTextEditor备注.Value = ""
        '
        'UltraLabel6
        '
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Location = New System.Drawing.Point(9, 99)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel6.TabIndex = 15
        Me.UltraLabel6.Text = "终止日期:"
        '
        'UltraLabel7
        '
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.Location = New System.Drawing.Point(15, 45)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(54, 16)
        Me.UltraLabel7.TabIndex = 14
        Me.UltraLabel7.Text = "F币倍数:"
        '
        'UltraLabel8
        '
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(9, 72)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel8.TabIndex = 13
        Me.UltraLabel8.Text = "开始日期:"
        '
        'UltraCombo金额
        '
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraCombo金额.DisplayLayout.Appearance = Appearance1
        Me.UltraCombo金额.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo金额.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo金额.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo金额.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.UltraCombo金额.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo金额.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Me.UltraCombo金额.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraCombo金额.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraCombo金额.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.SystemColors.Highlight
        Appearance6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraCombo金额.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.UltraCombo金额.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraCombo金额.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCombo金额.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraCombo金额.DisplayLayout.Override.CellAppearance = Appearance8
        Me.UltraCombo金额.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraCombo金额.DisplayLayout.Override.CellPadding = 0
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo金额.DisplayLayout.Override.GroupByRowAppearance = Appearance9
        Appearance10.TextHAlignAsString = "Left"
        Me.UltraCombo金额.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.UltraCombo金额.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraCombo金额.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.UltraCombo金额.DisplayLayout.Override.RowAppearance = Appearance11
        Me.UltraCombo金额.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraCombo金额.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.UltraCombo金额.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraCombo金额.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo金额.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraCombo金额.Location = New System.Drawing.Point(75, 15)
        Me.UltraCombo金额.Name = "UltraCombo金额"
        Me.UltraCombo金额.Size = New System.Drawing.Size(204, 22)
        Me.UltraCombo金额.TabIndex = 9
        '
        'UltraButton重置密码
        '
        Me.UltraButton重置密码.Location = New System.Drawing.Point(117, 275)
        Me.UltraButton重置密码.Name = "UltraButton重置密码"
        Me.UltraButton重置密码.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton重置密码.TabIndex = 8
        Me.UltraButton重置密码.Text = "重置密码"
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(75, 399)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(204, 82)
        Me.UltraLabel4.TabIndex = 7
        Me.UltraLabel4.Text = "每次生成的卡号与密码不一致，请窂记上面的密码与卡号!!"
        '
        'UltraLabel3
        '
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(34, 15)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel3.TabIndex = 6
        Me.UltraLabel3.Text = "金额:"
        '
        'UltraLabel2
        '
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(34, 362)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel2.TabIndex = 5
        Me.UltraLabel2.Text = "密码:"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(34, 335)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel1.TabIndex = 4
        Me.UltraLabel1.Text = "卡号:"
        '
        'UltraTextEditor密码
        '
        Me.UltraTextEditor密码.Location = New System.Drawing.Point(75, 360)
        Me.UltraTextEditor密码.Name = "UltraTextEditor密码"
        Me.UltraTextEditor密码.ReadOnly = True
        Me.UltraTextEditor密码.Size = New System.Drawing.Size(204, 21)
        Me.UltraTextEditor密码.TabIndex = 3
        '
        'UltraTextEditor卡号
        '
        Me.UltraTextEditor卡号.Location = New System.Drawing.Point(75, 333)
        Me.UltraTextEditor卡号.Name = "UltraTextEditor卡号"
        Me.UltraTextEditor卡号.ReadOnly = True
        Me.UltraTextEditor卡号.Size = New System.Drawing.Size(204, 21)
        Me.UltraTextEditor卡号.TabIndex = 2
        '
        'UltraButton生成卡密
        '
        Me.UltraButton生成卡密.Location = New System.Drawing.Point(30, 275)
        Me.UltraButton生成卡密.Name = "UltraButton生成卡密"
        Me.UltraButton生成卡密.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton生成卡密.TabIndex = 0
        Me.UltraButton生成卡密.Text = "生成卡密"
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(856, 700)
        Me.UltraTilePanel2.TabIndex = 1
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = "我的卡密"
        Me.UltraTile2.Control = Me.UltraGrid卡密
        Me.UltraTile2.Controls.Add(Me.UltraGrid卡密)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
        '
        'UltraGrid卡密
        '
        Me.UltraGrid卡密.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraGrid卡密.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid卡密.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid卡密.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid卡密.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid卡密.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid卡密.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid卡密.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid卡密.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid卡密.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid卡密.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid卡密.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid卡密.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid卡密.Name = "UltraGrid卡密"
        Me.UltraGrid卡密.Size = New System.Drawing.Size(836, 662)
        Me.UltraGrid卡密.TabIndex = 0
        '
        '充值卡密管理
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1172, 700)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "充值卡密管理"
        Me.Text = "充值卡密管理"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.UltraTextEditor倍数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo金额, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor密码, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor卡号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        CType(Me.UltraGrid卡密, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraButton生成卡密 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGrid卡密 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor密码 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor卡号 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton重置密码 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraCombo金额 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraFormattedTextEditor备注 As Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor倍数 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraButton保存退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraMaskedEdit开始日期 As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents UltraMaskedEdit终止日期 As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
End Class
