<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 修改个人信息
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
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UltraComboEditor支付方式 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraComboEditor性别 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.UltraButton退出 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton保存 = New Infragistics.Win.Misc.UltraButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.UltraCombo年级 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraCombo校名 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.UltraCombo市 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraCombo省份 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraCombo城区县份 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraTextEditor支付备注 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor开户名 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor用户积份 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor账号 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor年级 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor班级 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditorEmail = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditorQQ = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor手机 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor电话 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor用户名 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor身份证号 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor姓名 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor校名 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabelEmail = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabelQQ = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel手机 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel电话 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel用户名 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel身份证号 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel姓名 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel校名 = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.UltraComboEditor支付方式, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor性别, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo年级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo校名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo市, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo省份, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo城区县份, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor支付备注, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor开户名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor用户积份, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor账号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor年级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor班级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditorEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditorQQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor手机, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor电话, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor用户名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor身份证号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor姓名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor校名, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(793, 688)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "修改个人信息"
        Me.UltraTile1.Control = Me.Panel1
        Me.UltraTile1.Controls.Add(Me.Panel1)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UltraComboEditor支付方式)
        Me.Panel1.Controls.Add(Me.UltraComboEditor性别)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.UltraButton退出)
        Me.Panel1.Controls.Add(Me.UltraButton保存)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.UltraCombo年级)
        Me.Panel1.Controls.Add(Me.UltraCombo校名)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.UltraCombo市)
        Me.Panel1.Controls.Add(Me.UltraCombo省份)
        Me.Panel1.Controls.Add(Me.UltraCombo城区县份)
        Me.Panel1.Controls.Add(Me.UltraTextEditor支付备注)
        Me.Panel1.Controls.Add(Me.UltraLabel8)
        Me.Panel1.Controls.Add(Me.UltraTextEditor开户名)
        Me.Panel1.Controls.Add(Me.UltraLabel3)
        Me.Panel1.Controls.Add(Me.UltraLabel1)
        Me.Panel1.Controls.Add(Me.UltraTextEditor用户积份)
        Me.Panel1.Controls.Add(Me.UltraLabel5)
        Me.Panel1.Controls.Add(Me.UltraTextEditor账号)
        Me.Panel1.Controls.Add(Me.UltraLabel2)
        Me.Panel1.Controls.Add(Me.UltraTextEditor年级)
        Me.Panel1.Controls.Add(Me.UltraLabel9)
        Me.Panel1.Controls.Add(Me.UltraTextEditor班级)
        Me.Panel1.Controls.Add(Me.UltraLabel7)
        Me.Panel1.Controls.Add(Me.UltraTextEditorEmail)
        Me.Panel1.Controls.Add(Me.UltraTextEditorQQ)
        Me.Panel1.Controls.Add(Me.UltraTextEditor手机)
        Me.Panel1.Controls.Add(Me.UltraTextEditor电话)
        Me.Panel1.Controls.Add(Me.UltraTextEditor用户名)
        Me.Panel1.Controls.Add(Me.UltraTextEditor身份证号)
        Me.Panel1.Controls.Add(Me.UltraTextEditor姓名)
        Me.Panel1.Controls.Add(Me.UltraTextEditor校名)
        Me.Panel1.Controls.Add(Me.UltraLabelEmail)
        Me.Panel1.Controls.Add(Me.UltraLabelQQ)
        Me.Panel1.Controls.Add(Me.UltraLabel手机)
        Me.Panel1.Controls.Add(Me.UltraLabel电话)
        Me.Panel1.Controls.Add(Me.UltraLabel用户名)
        Me.Panel1.Controls.Add(Me.UltraLabel身份证号)
        Me.Panel1.Controls.Add(Me.UltraLabel姓名)
        Me.Panel1.Controls.Add(Me.UltraLabel校名)
        Me.Panel1.Location = New System.Drawing.Point(0, 18)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(773, 650)
        Me.Panel1.TabIndex = 0
        '
        'UltraComboEditor支付方式
        '
        Me.UltraComboEditor支付方式.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ValueListItem1.DataValue = "支付宝"
        ValueListItem1.DisplayText = "支付宝"
        ValueListItem2.DataValue = "财付通"
        ValueListItem2.DisplayText = "财付通"
        Me.UltraComboEditor支付方式.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.UltraComboEditor支付方式.Location = New System.Drawing.Point(93, 277)
        Me.UltraComboEditor支付方式.Name = "UltraComboEditor支付方式"
        Me.UltraComboEditor支付方式.Size = New System.Drawing.Size(190, 21)
        Me.UltraComboEditor支付方式.TabIndex = 99
        Me.UltraComboEditor支付方式.Text = "支付宝"
        '
        'UltraComboEditor性别
        '
        Me.UltraComboEditor性别.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ValueListItem3.DataValue = "男"
        ValueListItem3.DisplayText = "男"
        ValueListItem4.DataValue = "女"
        ValueListItem4.DisplayText = "女"
        Me.UltraComboEditor性别.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        Me.UltraComboEditor性别.Location = New System.Drawing.Point(92, 188)
        Me.UltraComboEditor性别.Name = "UltraComboEditor性别"
        Me.UltraComboEditor性别.Size = New System.Drawing.Size(190, 21)
        Me.UltraComboEditor性别.TabIndex = 98
        Me.UltraComboEditor性别.Text = "男"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(50, 192)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 12)
        Me.Label12.TabIndex = 97
        Me.Label12.Text = "性别:"
        '
        'UltraButton退出
        '
        Me.UltraButton退出.Location = New System.Drawing.Point(515, 438)
        Me.UltraButton退出.Name = "UltraButton退出"
        Me.UltraButton退出.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton退出.TabIndex = 96
        Me.UltraButton退出.Text = "退出"
        '
        'UltraButton保存
        '
        Me.UltraButton保存.Location = New System.Drawing.Point(419, 438)
        Me.UltraButton保存.Name = "UltraButton保存"
        Me.UltraButton保存.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton保存.TabIndex = 95
        Me.UltraButton保存.Text = "保存"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(49, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 12)
        Me.Label11.TabIndex = 94
        Me.Label11.Text = "年级:"
        '
        'UltraCombo年级
        '
        Appearance57.BackColor = System.Drawing.SystemColors.Window
        Appearance57.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraCombo年级.DisplayLayout.Appearance = Appearance57
        Me.UltraCombo年级.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo年级.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance58.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance58.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance58.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance58.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo年级.DisplayLayout.GroupByBox.Appearance = Appearance58
        Appearance59.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo年级.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance59
        Me.UltraCombo年级.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance60.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance60.BackColor2 = System.Drawing.SystemColors.Control
        Appearance60.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance60.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo年级.DisplayLayout.GroupByBox.PromptAppearance = Appearance60
        Me.UltraCombo年级.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraCombo年级.DisplayLayout.MaxRowScrollRegions = 1
        Appearance61.BackColor = System.Drawing.SystemColors.Window
        Appearance61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraCombo年级.DisplayLayout.Override.ActiveCellAppearance = Appearance61
        Appearance62.BackColor = System.Drawing.SystemColors.Highlight
        Appearance62.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraCombo年级.DisplayLayout.Override.ActiveRowAppearance = Appearance62
        Me.UltraCombo年级.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraCombo年级.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance63.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCombo年级.DisplayLayout.Override.CardAreaAppearance = Appearance63
        Appearance64.BorderColor = System.Drawing.Color.Silver
        Appearance64.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraCombo年级.DisplayLayout.Override.CellAppearance = Appearance64
        Me.UltraCombo年级.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraCombo年级.DisplayLayout.Override.CellPadding = 0
        Appearance65.BackColor = System.Drawing.SystemColors.Control
        Appearance65.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance65.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance65.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance65.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo年级.DisplayLayout.Override.GroupByRowAppearance = Appearance65
        Appearance66.TextHAlignAsString = "Left"
        Me.UltraCombo年级.DisplayLayout.Override.HeaderAppearance = Appearance66
        Me.UltraCombo年级.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraCombo年级.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance67.BackColor = System.Drawing.SystemColors.Window
        Appearance67.BorderColor = System.Drawing.Color.Silver
        Me.UltraCombo年级.DisplayLayout.Override.RowAppearance = Appearance67
        Me.UltraCombo年级.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance68.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraCombo年级.DisplayLayout.Override.TemplateAddRowAppearance = Appearance68
        Me.UltraCombo年级.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraCombo年级.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo年级.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraCombo年级.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UltraCombo年级.Location = New System.Drawing.Point(92, 73)
        Me.UltraCombo年级.Name = "UltraCombo年级"
        Me.UltraCombo年级.Size = New System.Drawing.Size(190, 22)
        Me.UltraCombo年级.TabIndex = 93
        '
        'UltraCombo校名
        '
        Appearance69.BackColor = System.Drawing.SystemColors.Window
        Appearance69.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraCombo校名.DisplayLayout.Appearance = Appearance69
        Me.UltraCombo校名.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo校名.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance70.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance70.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance70.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance70.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo校名.DisplayLayout.GroupByBox.Appearance = Appearance70
        Appearance71.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo校名.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance71
        Me.UltraCombo校名.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance72.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance72.BackColor2 = System.Drawing.SystemColors.Control
        Appearance72.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance72.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo校名.DisplayLayout.GroupByBox.PromptAppearance = Appearance72
        Me.UltraCombo校名.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraCombo校名.DisplayLayout.MaxRowScrollRegions = 1
        Appearance73.BackColor = System.Drawing.SystemColors.Window
        Appearance73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraCombo校名.DisplayLayout.Override.ActiveCellAppearance = Appearance73
        Appearance74.BackColor = System.Drawing.SystemColors.Highlight
        Appearance74.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraCombo校名.DisplayLayout.Override.ActiveRowAppearance = Appearance74
        Me.UltraCombo校名.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraCombo校名.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance75.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCombo校名.DisplayLayout.Override.CardAreaAppearance = Appearance75
        Appearance76.BorderColor = System.Drawing.Color.Silver
        Appearance76.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraCombo校名.DisplayLayout.Override.CellAppearance = Appearance76
        Me.UltraCombo校名.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraCombo校名.DisplayLayout.Override.CellPadding = 0
        Appearance77.BackColor = System.Drawing.SystemColors.Control
        Appearance77.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance77.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance77.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance77.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo校名.DisplayLayout.Override.GroupByRowAppearance = Appearance77
        Appearance78.TextHAlignAsString = "Left"
        Me.UltraCombo校名.DisplayLayout.Override.HeaderAppearance = Appearance78
        Me.UltraCombo校名.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraCombo校名.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance79.BackColor = System.Drawing.SystemColors.Window
        Appearance79.BorderColor = System.Drawing.Color.Silver
        Me.UltraCombo校名.DisplayLayout.Override.RowAppearance = Appearance79
        Me.UltraCombo校名.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance80.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraCombo校名.DisplayLayout.Override.TemplateAddRowAppearance = Appearance80
        Me.UltraCombo校名.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraCombo校名.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo校名.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraCombo校名.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UltraCombo校名.Location = New System.Drawing.Point(407, 43)
        Me.UltraCombo校名.Name = "UltraCombo校名"
        Me.UltraCombo校名.Size = New System.Drawing.Size(190, 22)
        Me.UltraCombo校名.TabIndex = 92
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(365, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 12)
        Me.Label10.TabIndex = 91
        Me.Label10.Text = "校名:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(377, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 12)
        Me.Label9.TabIndex = 90
        Me.Label9.Text = "市:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(13, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 12)
        Me.Label8.TabIndex = 89
        Me.Label8.Text = "城区(县份):"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(49, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 12)
        Me.Label7.TabIndex = 88
        Me.Label7.Text = "省份:"
        '
        'UltraCombo市
        '
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Appearance31.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraCombo市.DisplayLayout.Appearance = Appearance31
        Me.UltraCombo市.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo市.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance32.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance32.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance32.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo市.DisplayLayout.GroupByBox.Appearance = Appearance32
        Appearance33.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo市.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance33
        Me.UltraCombo市.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance34.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance34.BackColor2 = System.Drawing.SystemColors.Control
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance34.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo市.DisplayLayout.GroupByBox.PromptAppearance = Appearance34
        Me.UltraCombo市.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraCombo市.DisplayLayout.MaxRowScrollRegions = 1
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraCombo市.DisplayLayout.Override.ActiveCellAppearance = Appearance35
        Appearance36.BackColor = System.Drawing.SystemColors.Highlight
        Appearance36.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraCombo市.DisplayLayout.Override.ActiveRowAppearance = Appearance36
        Me.UltraCombo市.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraCombo市.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCombo市.DisplayLayout.Override.CardAreaAppearance = Appearance37
        Appearance39.BorderColor = System.Drawing.Color.Silver
        Appearance39.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraCombo市.DisplayLayout.Override.CellAppearance = Appearance39
        Me.UltraCombo市.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraCombo市.DisplayLayout.Override.CellPadding = 0
        Appearance40.BackColor = System.Drawing.SystemColors.Control
        Appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance40.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance40.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo市.DisplayLayout.Override.GroupByRowAppearance = Appearance40
        Appearance41.TextHAlignAsString = "Left"
        Me.UltraCombo市.DisplayLayout.Override.HeaderAppearance = Appearance41
        Me.UltraCombo市.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraCombo市.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance42.BackColor = System.Drawing.SystemColors.Window
        Appearance42.BorderColor = System.Drawing.Color.Silver
        Me.UltraCombo市.DisplayLayout.Override.RowAppearance = Appearance42
        Me.UltraCombo市.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance43.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraCombo市.DisplayLayout.Override.TemplateAddRowAppearance = Appearance43
        Me.UltraCombo市.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraCombo市.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo市.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraCombo市.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UltraCombo市.Location = New System.Drawing.Point(407, 13)
        Me.UltraCombo市.Name = "UltraCombo市"
        Me.UltraCombo市.Size = New System.Drawing.Size(190, 22)
        Me.UltraCombo市.TabIndex = 87
        '
        'UltraCombo省份
        '
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraCombo省份.DisplayLayout.Appearance = Appearance44
        Me.UltraCombo省份.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo省份.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance45.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance45.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance45.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo省份.DisplayLayout.GroupByBox.Appearance = Appearance45
        Appearance46.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo省份.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance46
        Me.UltraCombo省份.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance47.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance47.BackColor2 = System.Drawing.SystemColors.Control
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance47.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo省份.DisplayLayout.GroupByBox.PromptAppearance = Appearance47
        Me.UltraCombo省份.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraCombo省份.DisplayLayout.MaxRowScrollRegions = 1
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraCombo省份.DisplayLayout.Override.ActiveCellAppearance = Appearance48
        Appearance49.BackColor = System.Drawing.SystemColors.Highlight
        Appearance49.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraCombo省份.DisplayLayout.Override.ActiveRowAppearance = Appearance49
        Me.UltraCombo省份.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraCombo省份.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCombo省份.DisplayLayout.Override.CardAreaAppearance = Appearance50
        Appearance51.BorderColor = System.Drawing.Color.Silver
        Appearance51.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraCombo省份.DisplayLayout.Override.CellAppearance = Appearance51
        Me.UltraCombo省份.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraCombo省份.DisplayLayout.Override.CellPadding = 0
        Appearance52.BackColor = System.Drawing.SystemColors.Control
        Appearance52.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance52.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance52.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo省份.DisplayLayout.Override.GroupByRowAppearance = Appearance52
        Appearance53.TextHAlignAsString = "Left"
        Me.UltraCombo省份.DisplayLayout.Override.HeaderAppearance = Appearance53
        Me.UltraCombo省份.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraCombo省份.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Appearance54.BorderColor = System.Drawing.Color.Silver
        Me.UltraCombo省份.DisplayLayout.Override.RowAppearance = Appearance54
        Me.UltraCombo省份.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance55.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraCombo省份.DisplayLayout.Override.TemplateAddRowAppearance = Appearance55
        Me.UltraCombo省份.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraCombo省份.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo省份.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraCombo省份.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UltraCombo省份.Location = New System.Drawing.Point(92, 13)
        Me.UltraCombo省份.Name = "UltraCombo省份"
        Me.UltraCombo省份.Size = New System.Drawing.Size(190, 22)
        Me.UltraCombo省份.TabIndex = 85
        '
        'UltraCombo城区县份
        '
        Appearance56.BackColor = System.Drawing.SystemColors.Window
        Appearance56.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraCombo城区县份.DisplayLayout.Appearance = Appearance56
        Me.UltraCombo城区县份.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo城区县份.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance84.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance84.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance84.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance84.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo城区县份.DisplayLayout.GroupByBox.Appearance = Appearance84
        Appearance85.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo城区县份.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance85
        Me.UltraCombo城区县份.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance86.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance86.BackColor2 = System.Drawing.SystemColors.Control
        Appearance86.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance86.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo城区县份.DisplayLayout.GroupByBox.PromptAppearance = Appearance86
        Me.UltraCombo城区县份.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraCombo城区县份.DisplayLayout.MaxRowScrollRegions = 1
        Appearance87.BackColor = System.Drawing.SystemColors.Window
        Appearance87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraCombo城区县份.DisplayLayout.Override.ActiveCellAppearance = Appearance87
        Appearance88.BackColor = System.Drawing.SystemColors.Highlight
        Appearance88.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraCombo城区县份.DisplayLayout.Override.ActiveRowAppearance = Appearance88
        Me.UltraCombo城区县份.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraCombo城区县份.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance89.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCombo城区县份.DisplayLayout.Override.CardAreaAppearance = Appearance89
        Appearance90.BorderColor = System.Drawing.Color.Silver
        Appearance90.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraCombo城区县份.DisplayLayout.Override.CellAppearance = Appearance90
        Me.UltraCombo城区县份.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraCombo城区县份.DisplayLayout.Override.CellPadding = 0
        Appearance91.BackColor = System.Drawing.SystemColors.Control
        Appearance91.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance91.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance91.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance91.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo城区县份.DisplayLayout.Override.GroupByRowAppearance = Appearance91
        Appearance15.TextHAlignAsString = "Left"
        Me.UltraCombo城区县份.DisplayLayout.Override.HeaderAppearance = Appearance15
        Me.UltraCombo城区县份.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraCombo城区县份.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Me.UltraCombo城区县份.DisplayLayout.Override.RowAppearance = Appearance20
        Me.UltraCombo城区县份.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraCombo城区县份.DisplayLayout.Override.TemplateAddRowAppearance = Appearance18
        Me.UltraCombo城区县份.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraCombo城区县份.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo城区县份.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraCombo城区县份.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UltraCombo城区县份.Location = New System.Drawing.Point(92, 43)
        Me.UltraCombo城区县份.Name = "UltraCombo城区县份"
        Me.UltraCombo城区县份.Size = New System.Drawing.Size(190, 22)
        Me.UltraCombo城区县份.TabIndex = 86
        '
        'UltraTextEditor支付备注
        '
        Me.UltraTextEditor支付备注.Location = New System.Drawing.Point(92, 333)
        Me.UltraTextEditor支付备注.Multiline = True
        Me.UltraTextEditor支付备注.Name = "UltraTextEditor支付备注"
        Me.UltraTextEditor支付备注.Size = New System.Drawing.Size(504, 89)
        Me.UltraTextEditor支付备注.TabIndex = 84
        '
        'UltraLabel8
        '
        Appearance38.TextHAlignAsString = "Left"
        Appearance38.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance38
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(24, 333)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel8.TabIndex = 83
        Me.UltraLabel8.Text = "支付备注:"
        '
        'UltraTextEditor开户名
        '
        Me.UltraTextEditor开户名.Location = New System.Drawing.Point(92, 304)
        Me.UltraTextEditor开户名.Name = "UltraTextEditor开户名"
        Me.UltraTextEditor开户名.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor开户名.TabIndex = 84
        '
        'UltraLabel3
        '
        Appearance92.TextHAlignAsString = "Left"
        Appearance92.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance92
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(36, 306)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(48, 16)
        Me.UltraLabel3.TabIndex = 83
        Me.UltraLabel3.Text = "开户名:"
        '
        'UltraLabel1
        '
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance11
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(24, 277)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel1.TabIndex = 83
        Me.UltraLabel1.Text = "支付方式:"
        '
        'UltraTextEditor用户积份
        '
        Me.UltraTextEditor用户积份.Location = New System.Drawing.Point(407, 277)
        Me.UltraTextEditor用户积份.Name = "UltraTextEditor用户积份"
        Me.UltraTextEditor用户积份.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor用户积份.TabIndex = 84
        '
        'UltraLabel5
        '
        Appearance14.TextHAlignAsString = "Left"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance14
        Me.UltraLabel5.AutoSize = True
        Me.UltraLabel5.Location = New System.Drawing.Point(339, 279)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel5.TabIndex = 83
        Me.UltraLabel5.Text = "用户积份:"
        '
        'UltraTextEditor账号
        '
        Me.UltraTextEditor账号.Location = New System.Drawing.Point(407, 304)
        Me.UltraTextEditor账号.Name = "UltraTextEditor账号"
        Me.UltraTextEditor账号.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor账号.TabIndex = 81
        '
        'UltraLabel2
        '
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance2
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(365, 306)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel2.TabIndex = 80
        Me.UltraLabel2.Text = "账号:"
        '
        'UltraTextEditor年级
        '
        Me.UltraTextEditor年级.Location = New System.Drawing.Point(92, 132)
        Me.UltraTextEditor年级.Name = "UltraTextEditor年级"
        Me.UltraTextEditor年级.ReadOnly = True
        Me.UltraTextEditor年级.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor年级.TabIndex = 78
        '
        'UltraLabel9
        '
        Appearance19.TextHAlignAsString = "Left"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance19
        Me.UltraLabel9.AutoSize = True
        Me.UltraLabel9.Location = New System.Drawing.Point(49, 134)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel9.TabIndex = 77
        Me.UltraLabel9.Text = "年级:"
        '
        'UltraTextEditor班级
        '
        Me.UltraTextEditor班级.Location = New System.Drawing.Point(407, 132)
        Me.UltraTextEditor班级.Name = "UltraTextEditor班级"
        Me.UltraTextEditor班级.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor班级.TabIndex = 78
        '
        'UltraLabel7
        '
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance12
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.Location = New System.Drawing.Point(365, 134)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel7.TabIndex = 77
        Me.UltraLabel7.Text = "班级:"
        '
        'UltraTextEditorEmail
        '
        Me.UltraTextEditorEmail.Location = New System.Drawing.Point(407, 219)
        Me.UltraTextEditorEmail.Name = "UltraTextEditorEmail"
        Me.UltraTextEditorEmail.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditorEmail.TabIndex = 73
        '
        'UltraTextEditorQQ
        '
        Me.UltraTextEditorQQ.Location = New System.Drawing.Point(407, 190)
        Me.UltraTextEditorQQ.Name = "UltraTextEditorQQ"
        Me.UltraTextEditorQQ.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditorQQ.TabIndex = 72
        '
        'UltraTextEditor手机
        '
        Me.UltraTextEditor手机.Location = New System.Drawing.Point(407, 161)
        Me.UltraTextEditor手机.Name = "UltraTextEditor手机"
        Me.UltraTextEditor手机.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor手机.TabIndex = 71
        '
        'UltraTextEditor电话
        '
        Me.UltraTextEditor电话.Location = New System.Drawing.Point(407, 248)
        Me.UltraTextEditor电话.Name = "UltraTextEditor电话"
        Me.UltraTextEditor电话.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor电话.TabIndex = 70
        '
        'UltraTextEditor用户名
        '
        Me.UltraTextEditor用户名.Location = New System.Drawing.Point(92, 248)
        Me.UltraTextEditor用户名.Name = "UltraTextEditor用户名"
        Me.UltraTextEditor用户名.ReadOnly = True
        Me.UltraTextEditor用户名.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor用户名.TabIndex = 68
        '
        'UltraTextEditor身份证号
        '
        Me.UltraTextEditor身份证号.Location = New System.Drawing.Point(92, 219)
        Me.UltraTextEditor身份证号.Name = "UltraTextEditor身份证号"
        Me.UltraTextEditor身份证号.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor身份证号.TabIndex = 67
        '
        'UltraTextEditor姓名
        '
        Me.UltraTextEditor姓名.Location = New System.Drawing.Point(92, 161)
        Me.UltraTextEditor姓名.Name = "UltraTextEditor姓名"
        Me.UltraTextEditor姓名.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor姓名.TabIndex = 65
        '
        'UltraTextEditor校名
        '
        Me.UltraTextEditor校名.Location = New System.Drawing.Point(93, 103)
        Me.UltraTextEditor校名.Name = "UltraTextEditor校名"
        Me.UltraTextEditor校名.ReadOnly = True
        Me.UltraTextEditor校名.Size = New System.Drawing.Size(504, 21)
        Me.UltraTextEditor校名.TabIndex = 64
        '
        'UltraLabelEmail
        '
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabelEmail.Appearance = Appearance1
        Me.UltraLabelEmail.AutoSize = True
        Me.UltraLabelEmail.Location = New System.Drawing.Point(358, 222)
        Me.UltraLabelEmail.Name = "UltraLabelEmail"
        Me.UltraLabelEmail.Size = New System.Drawing.Size(42, 14)
        Me.UltraLabelEmail.TabIndex = 51
        Me.UltraLabelEmail.Text = "Email:"
        '
        'UltraLabelQQ
        '
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabelQQ.Appearance = Appearance13
        Me.UltraLabelQQ.AutoSize = True
        Me.UltraLabelQQ.Location = New System.Drawing.Point(377, 193)
        Me.UltraLabelQQ.Name = "UltraLabelQQ"
        Me.UltraLabelQQ.Size = New System.Drawing.Size(23, 14)
        Me.UltraLabelQQ.TabIndex = 52
        Me.UltraLabelQQ.Text = "QQ:"
        '
        'UltraLabel手机
        '
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel手机.Appearance = Appearance16
        Me.UltraLabel手机.AutoSize = True
        Me.UltraLabel手机.Location = New System.Drawing.Point(365, 163)
        Me.UltraLabel手机.Name = "UltraLabel手机"
        Me.UltraLabel手机.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel手机.TabIndex = 53
        Me.UltraLabel手机.Text = "手机:"
        '
        'UltraLabel电话
        '
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel电话.Appearance = Appearance10
        Me.UltraLabel电话.AutoSize = True
        Me.UltraLabel电话.Location = New System.Drawing.Point(364, 250)
        Me.UltraLabel电话.Name = "UltraLabel电话"
        Me.UltraLabel电话.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel电话.TabIndex = 57
        Me.UltraLabel电话.Text = "电话:"
        '
        'UltraLabel用户名
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel用户名.Appearance = Appearance4
        Me.UltraLabel用户名.AutoSize = True
        Me.UltraLabel用户名.Location = New System.Drawing.Point(36, 250)
        Me.UltraLabel用户名.Name = "UltraLabel用户名"
        Me.UltraLabel用户名.Size = New System.Drawing.Size(48, 16)
        Me.UltraLabel用户名.TabIndex = 62
        Me.UltraLabel用户名.Text = "用户名:"
        '
        'UltraLabel身份证号
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel身份证号.Appearance = Appearance3
        Me.UltraLabel身份证号.AutoSize = True
        Me.UltraLabel身份证号.Location = New System.Drawing.Point(24, 221)
        Me.UltraLabel身份证号.Name = "UltraLabel身份证号"
        Me.UltraLabel身份证号.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel身份证号.TabIndex = 63
        Me.UltraLabel身份证号.Text = "身份证号:"
        '
        'UltraLabel姓名
        '
        Appearance22.TextHAlignAsString = "Left"
        Appearance22.TextVAlignAsString = "Middle"
        Me.UltraLabel姓名.Appearance = Appearance22
        Me.UltraLabel姓名.AutoSize = True
        Me.UltraLabel姓名.Location = New System.Drawing.Point(49, 163)
        Me.UltraLabel姓名.Name = "UltraLabel姓名"
        Me.UltraLabel姓名.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel姓名.TabIndex = 59
        Me.UltraLabel姓名.Text = "姓名:"
        '
        'UltraLabel校名
        '
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel校名.Appearance = Appearance21
        Me.UltraLabel校名.AutoSize = True
        Me.UltraLabel校名.Location = New System.Drawing.Point(49, 105)
        Me.UltraLabel校名.Name = "UltraLabel校名"
        Me.UltraLabel校名.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel校名.TabIndex = 60
        Me.UltraLabel校名.Text = "校名:"
        '
        '修改个人信息
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(793, 688)
        Me.Controls.Add(Me.UltraTilePanel1)
        Me.Name = "修改个人信息"
        Me.Text = "个人信息"
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.UltraComboEditor支付方式, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor性别, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo年级, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo校名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo市, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo省份, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo城区县份, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor支付备注, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor开户名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor用户积份, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor账号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor年级, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor班级, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditorEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditorQQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor手机, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor电话, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor用户名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor身份证号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor姓名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor校名, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UltraTextEditor用户积份 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor班级 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditorEmail As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditorQQ As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor手机 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor电话 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor用户名 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor身份证号 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor姓名 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor校名 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabelEmail As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabelQQ As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel手机 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel电话 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel用户名 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel身份证号 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel姓名 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel校名 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraCombo年级 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraCombo校名 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents UltraCombo市 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraCombo省份 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraCombo城区县份 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor支付备注 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor开户名 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor账号 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor年级 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton保存 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraComboEditor支付方式 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraComboEditor性别 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
