<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 用户注册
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTextEditor重复新密码 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor新密码 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraButton退出 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton注册 = New Infragistics.Win.Misc.UltraButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.UltraCombo市 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraCombo省份 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraCombo城区县份 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraTextEditor用户名 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel用户名 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UltraLabelInfor = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.UltraTextEditor重复新密码, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor新密码, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo市, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo省份, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo城区县份, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor用户名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTextEditor重复新密码
        '
        Me.UltraTextEditor重复新密码.Location = New System.Drawing.Point(220, 245)
        Me.UltraTextEditor重复新密码.Name = "UltraTextEditor重复新密码"
        Me.UltraTextEditor重复新密码.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.UltraTextEditor重复新密码.Size = New System.Drawing.Size(189, 21)
        Me.UltraTextEditor重复新密码.TabIndex = 103
        '
        'UltraLabel4
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel4.Appearance = Appearance1
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(166, 247)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(48, 16)
        Me.UltraLabel4.TabIndex = 102
        Me.UltraLabel4.Text = "新密码:"
        '
        'UltraTextEditor新密码
        '
        Me.UltraTextEditor新密码.Location = New System.Drawing.Point(220, 217)
        Me.UltraTextEditor新密码.Name = "UltraTextEditor新密码"
        Me.UltraTextEditor新密码.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.UltraTextEditor新密码.Size = New System.Drawing.Size(189, 21)
        Me.UltraTextEditor新密码.TabIndex = 101
        '
        'UltraLabel6
        '
        Appearance40.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel6.Appearance = Appearance40
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Location = New System.Drawing.Point(166, 219)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(48, 16)
        Me.UltraLabel6.TabIndex = 100
        Me.UltraLabel6.Text = "新密码:"
        '
        'UltraButton退出
        '
        Me.UltraButton退出.Location = New System.Drawing.Point(328, 272)
        Me.UltraButton退出.Name = "UltraButton退出"
        Me.UltraButton退出.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton退出.TabIndex = 96
        Me.UltraButton退出.Text = "退出"
        '
        'UltraButton注册
        '
        Me.UltraButton注册.Location = New System.Drawing.Point(232, 272)
        Me.UltraButton注册.Name = "UltraButton注册"
        Me.UltraButton注册.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton注册.TabIndex = 95
        Me.UltraButton注册.Text = "注册"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(74, 812)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 12)
        Me.Label9.TabIndex = 90
        Me.Label9.Text = "市:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(143, 166)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 12)
        Me.Label8.TabIndex = 89
        Me.Label8.Text = "城区(县份):"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(179, 108)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 12)
        Me.Label7.TabIndex = 88
        Me.Label7.Text = "省份:"
        '
        'UltraCombo市
        '
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraCombo市.DisplayLayout.Appearance = Appearance37
        Me.UltraCombo市.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo市.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance38.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance38.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance38.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo市.DisplayLayout.GroupByBox.Appearance = Appearance38
        Appearance39.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo市.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance39
        Me.UltraCombo市.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance41.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance41.BackColor2 = System.Drawing.SystemColors.Control
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance41.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo市.DisplayLayout.GroupByBox.PromptAppearance = Appearance41
        Me.UltraCombo市.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraCombo市.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraCombo市.DisplayLayout.Override.ActiveCellAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.SystemColors.Highlight
        Appearance3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraCombo市.DisplayLayout.Override.ActiveRowAppearance = Appearance3
        Me.UltraCombo市.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraCombo市.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCombo市.DisplayLayout.Override.CardAreaAppearance = Appearance4
        Appearance5.BorderColor = System.Drawing.Color.Silver
        Appearance5.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraCombo市.DisplayLayout.Override.CellAppearance = Appearance5
        Me.UltraCombo市.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.UltraCombo市.DisplayLayout.Override.CellPadding = 0
        Appearance6.BackColor = System.Drawing.SystemColors.Control
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo市.DisplayLayout.Override.GroupByRowAppearance = Appearance6
        Appearance7.TextHAlignAsString = "Left"
        Me.UltraCombo市.DisplayLayout.Override.HeaderAppearance = Appearance7
        Me.UltraCombo市.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraCombo市.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Me.UltraCombo市.DisplayLayout.Override.RowAppearance = Appearance8
        Me.UltraCombo市.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraCombo市.DisplayLayout.Override.TemplateAddRowAppearance = Appearance9
        Me.UltraCombo市.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraCombo市.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo市.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraCombo市.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UltraCombo市.Location = New System.Drawing.Point(220, 131)
        Me.UltraCombo市.Name = "UltraCombo市"
        Me.UltraCombo市.Size = New System.Drawing.Size(190, 22)
        Me.UltraCombo市.TabIndex = 87
        '
        'UltraCombo省份
        '
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraCombo省份.DisplayLayout.Appearance = Appearance10
        Me.UltraCombo省份.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo省份.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance11.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo省份.DisplayLayout.GroupByBox.Appearance = Appearance11
        Appearance12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo省份.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance12
        Me.UltraCombo省份.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance13.BackColor2 = System.Drawing.SystemColors.Control
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo省份.DisplayLayout.GroupByBox.PromptAppearance = Appearance13
        Me.UltraCombo省份.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraCombo省份.DisplayLayout.MaxRowScrollRegions = 1
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraCombo省份.DisplayLayout.Override.ActiveCellAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.SystemColors.Highlight
        Appearance15.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraCombo省份.DisplayLayout.Override.ActiveRowAppearance = Appearance15
        Me.UltraCombo省份.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraCombo省份.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCombo省份.DisplayLayout.Override.CardAreaAppearance = Appearance16
        Appearance17.BorderColor = System.Drawing.Color.Silver
        Appearance17.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraCombo省份.DisplayLayout.Override.CellAppearance = Appearance17
        Me.UltraCombo省份.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.UltraCombo省份.DisplayLayout.Override.CellPadding = 0
        Appearance18.BackColor = System.Drawing.SystemColors.Control
        Appearance18.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance18.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance18.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo省份.DisplayLayout.Override.GroupByRowAppearance = Appearance18
        Appearance19.TextHAlignAsString = "Left"
        Me.UltraCombo省份.DisplayLayout.Override.HeaderAppearance = Appearance19
        Me.UltraCombo省份.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraCombo省份.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Me.UltraCombo省份.DisplayLayout.Override.RowAppearance = Appearance20
        Me.UltraCombo省份.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraCombo省份.DisplayLayout.Override.TemplateAddRowAppearance = Appearance21
        Me.UltraCombo省份.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraCombo省份.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo省份.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraCombo省份.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UltraCombo省份.Location = New System.Drawing.Point(221, 103)
        Me.UltraCombo省份.Name = "UltraCombo省份"
        Me.UltraCombo省份.Size = New System.Drawing.Size(190, 22)
        Me.UltraCombo省份.TabIndex = 85
        '
        'UltraCombo城区县份
        '
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Appearance22.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraCombo城区县份.DisplayLayout.Appearance = Appearance22
        Me.UltraCombo城区县份.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo城区县份.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance23.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance23.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance23.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo城区县份.DisplayLayout.GroupByBox.Appearance = Appearance23
        Appearance24.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo城区县份.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance24
        Me.UltraCombo城区县份.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance25.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance25.BackColor2 = System.Drawing.SystemColors.Control
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance25.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo城区县份.DisplayLayout.GroupByBox.PromptAppearance = Appearance25
        Me.UltraCombo城区县份.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraCombo城区县份.DisplayLayout.MaxRowScrollRegions = 1
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Appearance26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraCombo城区县份.DisplayLayout.Override.ActiveCellAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.SystemColors.Highlight
        Appearance27.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraCombo城区县份.DisplayLayout.Override.ActiveRowAppearance = Appearance27
        Me.UltraCombo城区县份.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraCombo城区县份.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCombo城区县份.DisplayLayout.Override.CardAreaAppearance = Appearance28
        Appearance29.BorderColor = System.Drawing.Color.Silver
        Appearance29.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraCombo城区县份.DisplayLayout.Override.CellAppearance = Appearance29
        Me.UltraCombo城区县份.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.UltraCombo城区县份.DisplayLayout.Override.CellPadding = 0
        Appearance30.BackColor = System.Drawing.SystemColors.Control
        Appearance30.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance30.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance30.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo城区县份.DisplayLayout.Override.GroupByRowAppearance = Appearance30
        Appearance31.TextHAlignAsString = "Left"
        Me.UltraCombo城区县份.DisplayLayout.Override.HeaderAppearance = Appearance31
        Me.UltraCombo城区县份.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraCombo城区县份.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Appearance32.BorderColor = System.Drawing.Color.Silver
        Me.UltraCombo城区县份.DisplayLayout.Override.RowAppearance = Appearance32
        Me.UltraCombo城区县份.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance33.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraCombo城区县份.DisplayLayout.Override.TemplateAddRowAppearance = Appearance33
        Me.UltraCombo城区县份.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraCombo城区县份.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo城区县份.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraCombo城区县份.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UltraCombo城区县份.Location = New System.Drawing.Point(220, 161)
        Me.UltraCombo城区县份.Name = "UltraCombo城区县份"
        Me.UltraCombo城区县份.Size = New System.Drawing.Size(190, 22)
        Me.UltraCombo城区县份.TabIndex = 86
        '
        'UltraTextEditor用户名
        '
        Me.UltraTextEditor用户名.Location = New System.Drawing.Point(220, 189)
        Me.UltraTextEditor用户名.Name = "UltraTextEditor用户名"
        Me.UltraTextEditor用户名.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor用户名.TabIndex = 68
        '
        'UltraLabel用户名
        '
        Appearance34.BackColor = System.Drawing.Color.Transparent
        Appearance34.TextHAlignAsString = "Left"
        Appearance34.TextVAlignAsString = "Middle"
        Me.UltraLabel用户名.Appearance = Appearance34
        Me.UltraLabel用户名.AutoSize = True
        Me.UltraLabel用户名.Location = New System.Drawing.Point(166, 191)
        Me.UltraLabel用户名.Name = "UltraLabel用户名"
        Me.UltraLabel用户名.Size = New System.Drawing.Size(48, 16)
        Me.UltraLabel用户名.TabIndex = 62
        Me.UltraLabel用户名.Text = "用户名:"
        '
        'UltraGroupBox1
        '
        Appearance36.Image = My.Resources.Resources.blue_glow
        Appearance36.ImageBackground = My.Resources.Resources.blue_glow
        Me.UltraGroupBox1.Appearance = Appearance36
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabelInfor)
        Me.UltraGroupBox1.Controls.Add(Me.PictureBox1)
        Me.UltraGroupBox1.Controls.Add(Me.Label1)
        Me.UltraGroupBox1.Controls.Add(Me.UltraTextEditor重复新密码)
        Me.UltraGroupBox1.Controls.Add(Me.Label7)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel4)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel用户名)
        Me.UltraGroupBox1.Controls.Add(Me.UltraTextEditor新密码)
        Me.UltraGroupBox1.Controls.Add(Me.UltraTextEditor用户名)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel6)
        Me.UltraGroupBox1.Controls.Add(Me.UltraCombo城区县份)
        Me.UltraGroupBox1.Controls.Add(Me.UltraButton退出)
        Me.UltraGroupBox1.Controls.Add(Me.UltraCombo省份)
        Me.UltraGroupBox1.Controls.Add(Me.UltraButton注册)
        Me.UltraGroupBox1.Controls.Add(Me.UltraCombo市)
        Me.UltraGroupBox1.Controls.Add(Me.Label9)
        Me.UltraGroupBox1.Controls.Add(Me.Label8)
        Me.UltraGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(436, 337)
        Me.UltraGroupBox1.TabIndex = 2
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.FAQ
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 105
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(179, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 12)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "城市:"
        '
        'UltraLabelInfor
        '
        Appearance35.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabelInfor.Appearance = Appearance35
        Me.UltraLabelInfor.Location = New System.Drawing.Point(261, 51)
        Me.UltraLabelInfor.Name = "UltraLabelInfor"
        Me.UltraLabelInfor.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabelInfor.TabIndex = 106
        '
        '用户注册
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(436, 337)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Name = "用户注册"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "用户注册"
        CType(Me.UltraTextEditor重复新密码, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor新密码, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo市, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo省份, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo城区县份, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor用户名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton注册 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents UltraCombo市 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraCombo省份 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraCombo城区县份 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraTextEditor用户名 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel用户名 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor重复新密码 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor新密码 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents UltraLabelInfor As Infragistics.Win.Misc.UltraLabel
End Class
