<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 添加试题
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
        Me.components = New System.ComponentModel.Container
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim 题型Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(添加试题))
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem33 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem34 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem35 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem36 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem37 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem38 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("答案得分比", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("答案关键字", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile7 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraOptionSet试题 = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.UltraCombo用户所试题属试卷名 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraButton保存试题 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton试卷管理 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton新建试题 = New Infragistics.Win.Misc.UltraButton
        Me.UltraComboEditor价格 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraNumericEditor分数 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraButton关联知识点 = New Infragistics.Win.Misc.UltraButton
        Me.UltraCheckEditor是否免费 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.UltraComboEditor试题资料 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraTextEditor知识点OneselfID = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.题型UltraCombo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.难度UltraCombo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.适用级别UltraCombo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.推荐程度UltraComboEditor = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.标题UltraTextEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.ultraTilePanel = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile
        Me.AxWebBrowser试题 = New AxSHDocVw.AxWebBrowser
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel
        Me.UltraComboEditor参考答案 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraTextEditor答案分数 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraOptionSet答案 = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.UltraButton退出 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton答案分析 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton删除 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton添加答案 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton修改 = New Infragistics.Win.Misc.UltraButton
        Me.UltraTextEditor编号 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraComboEditor正确得分比 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor答案关键字 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTilePanel3 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile4 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid答案列表 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTile3 = New Infragistics.Win.Misc.UltraTile
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Label4 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        题型Label = New System.Windows.Forms.Label
        Dim 推荐程度Label As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim 难度Label As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim 适用级别Label As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim 标题Label As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile7.SuspendLayout()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        CType(Me.UltraOptionSet试题, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo用户所试题属试卷名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor价格, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor分数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCheckEditor是否免费, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor试题资料, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor知识点OneselfID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.题型UltraCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.难度UltraCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.适用级别UltraCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.推荐程度UltraComboEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.标题UltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ultraTilePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ultraTilePanel.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        CType(Me.AxWebBrowser试题, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.UltraComboEditor参考答案, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor答案分数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraOptionSet答案, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor编号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor正确得分比, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor答案关键字, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel3.SuspendLayout()
        Me.UltraTile4.SuspendLayout()
        CType(Me.UltraGrid答案列表, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(431, 66)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(35, 12)
        Label4.TabIndex = 55
        Label4.Text = "价格:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(431, 41)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(35, 12)
        Label3.TabIndex = 54
        Label3.Text = "分数:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(289, 41)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(35, 12)
        Label2.TabIndex = 50
        Label2.Text = "标志:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(10, 93)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(47, 12)
        Label1.TabIndex = 46
        Label1.Text = "知识点:"
        '
        '题型Label
        '
        题型Label.AutoSize = True
        题型Label.Location = New System.Drawing.Point(22, 41)
        题型Label.Name = "题型Label"
        题型Label.Size = New System.Drawing.Size(35, 12)
        题型Label.TabIndex = 18
        题型Label.Text = "题型:"
        '
        '推荐程度Label
        '
        推荐程度Label.AutoSize = True
        推荐程度Label.Location = New System.Drawing.Point(155, 41)
        推荐程度Label.Name = "推荐程度Label"
        推荐程度Label.Size = New System.Drawing.Size(35, 12)
        推荐程度Label.TabIndex = 30
        推荐程度Label.Text = "推荐:"
        '
        '难度Label
        '
        难度Label.AutoSize = True
        难度Label.Location = New System.Drawing.Point(22, 66)
        难度Label.Name = "难度Label"
        难度Label.Size = New System.Drawing.Size(35, 12)
        难度Label.TabIndex = 20
        难度Label.Text = "难度:"
        '
        '适用级别Label
        '
        适用级别Label.AutoSize = True
        适用级别Label.Location = New System.Drawing.Point(155, 66)
        适用级别Label.Name = "适用级别Label"
        适用级别Label.Size = New System.Drawing.Size(35, 12)
        适用级别Label.TabIndex = 22
        适用级别Label.Text = "级别:"
        '
        '标题Label
        '
        标题Label.AutoSize = True
        标题Label.Location = New System.Drawing.Point(22, 13)
        标题Label.Name = "标题Label"
        标题Label.Size = New System.Drawing.Size(35, 12)
        标题Label.TabIndex = 24
        标题Label.Text = "标题:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(431, 96)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(35, 12)
        Label5.TabIndex = 56
        Label5.Text = "卷名:"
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
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTilePanel2)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.ultraTilePanel)
        Me.SplitContainer3.Size = New System.Drawing.Size(884, 690)
        Me.SplitContainer3.SplitterDistance = 158
        Me.SplitContainer3.TabIndex = 10
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(884, 158)
        Me.UltraTilePanel2.TabIndex = 8
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile7)
        '
        'UltraTile7
        '
        Me.UltraTile7.Caption = "试题基本信息"
        Me.UltraTile7.Control = Me.UltraGroupBox3
        Me.UltraTile7.Controls.Add(Me.UltraGroupBox3)
        Me.UltraTile7.Name = "UltraTile7"
        Me.UltraTile7.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile7.TabIndex = 2
        '
        'UltraGroupBox3
        '
        Me.UltraGroupBox3.Controls.Add(Me.UltraOptionSet试题)
        Me.UltraGroupBox3.Controls.Add(Me.UltraCombo用户所试题属试卷名)
        Me.UltraGroupBox3.Controls.Add(Label5)
        Me.UltraGroupBox3.Controls.Add(Me.UltraButton保存试题)
        Me.UltraGroupBox3.Controls.Add(Me.UltraButton试卷管理)
        Me.UltraGroupBox3.Controls.Add(Label4)
        Me.UltraGroupBox3.Controls.Add(Me.UltraButton新建试题)
        Me.UltraGroupBox3.Controls.Add(Label3)
        Me.UltraGroupBox3.Controls.Add(Me.UltraComboEditor价格)
        Me.UltraGroupBox3.Controls.Add(Me.UltraNumericEditor分数)
        Me.UltraGroupBox3.Controls.Add(Me.UltraButton关联知识点)
        Me.UltraGroupBox3.Controls.Add(Me.UltraCheckEditor是否免费)
        Me.UltraGroupBox3.Controls.Add(Label2)
        Me.UltraGroupBox3.Controls.Add(Me.UltraComboEditor试题资料)
        Me.UltraGroupBox3.Controls.Add(Label1)
        Me.UltraGroupBox3.Controls.Add(Me.UltraTextEditor知识点OneselfID)
        Me.UltraGroupBox3.Controls.Add(Me.题型UltraCombo)
        Me.UltraGroupBox3.Controls.Add(Me.难度UltraCombo)
        Me.UltraGroupBox3.Controls.Add(Me.适用级别UltraCombo)
        Me.UltraGroupBox3.Controls.Add(Me.推荐程度UltraComboEditor)
        Me.UltraGroupBox3.Controls.Add(题型Label)
        Me.UltraGroupBox3.Controls.Add(推荐程度Label)
        Me.UltraGroupBox3.Controls.Add(难度Label)
        Me.UltraGroupBox3.Controls.Add(适用级别Label)
        Me.UltraGroupBox3.Controls.Add(Me.标题UltraTextEditor)
        Me.UltraGroupBox3.Controls.Add(标题Label)
        Me.UltraGroupBox3.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        Me.UltraGroupBox3.Size = New System.Drawing.Size(864, 120)
        Me.UltraGroupBox3.TabIndex = 0
        '
        'UltraOptionSet试题
        '
        Me.UltraOptionSet试题.CheckedIndex = 0
        Me.UltraOptionSet试题.Enabled = False
        ValueListItem1.DataValue = "DOC"
        ValueListItem1.DisplayText = "DOC"
        ValueListItem2.DataValue = "PPT"
        ValueListItem2.DisplayText = "PPT"
        Me.UltraOptionSet试题.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.UltraOptionSet试题.Location = New System.Drawing.Point(569, 9)
        Me.UltraOptionSet试题.Name = "UltraOptionSet试题"
        Me.UltraOptionSet试题.Size = New System.Drawing.Size(76, 32)
        Me.UltraOptionSet试题.TabIndex = 60
        Me.UltraOptionSet试题.Text = "DOC"
        '
        'UltraCombo用户所试题属试卷名
        '
        Me.UltraCombo用户所试题属试卷名.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UltraCombo用户所试题属试卷名.Location = New System.Drawing.Point(472, 91)
        Me.UltraCombo用户所试题属试卷名.Name = "UltraCombo用户所试题属试卷名"
        Me.UltraCombo用户所试题属试卷名.Size = New System.Drawing.Size(86, 22)
        Me.UltraCombo用户所试题属试卷名.TabIndex = 57
        '
        'UltraButton保存试题
        '
        Me.UltraButton保存试题.Location = New System.Drawing.Point(651, 83)
        Me.UltraButton保存试题.Name = "UltraButton保存试题"
        Me.UltraButton保存试题.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton保存试题.TabIndex = 34
        Me.UltraButton保存试题.Text = "保存试题"
        '
        'UltraButton试卷管理
        '
        Me.UltraButton试卷管理.Location = New System.Drawing.Point(651, 46)
        Me.UltraButton试卷管理.Name = "UltraButton试卷管理"
        Me.UltraButton试卷管理.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton试卷管理.TabIndex = 43
        Me.UltraButton试卷管理.Text = "试卷管理"
        '
        'UltraButton新建试题
        '
        Me.UltraButton新建试题.Location = New System.Drawing.Point(569, 46)
        Me.UltraButton新建试题.Name = "UltraButton新建试题"
        Me.UltraButton新建试题.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton新建试题.TabIndex = 1
        Me.UltraButton新建试题.Text = "新建试题"
        '
        'UltraComboEditor价格
        '
        Me.UltraComboEditor价格.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ValueListItem3.DataValue = "0"
        ValueListItem3.DisplayText = "免费"
        ValueListItem4.DataValue = "1"
        ValueListItem4.DisplayText = "1FAQ币"
        ValueListItem5.DataValue = "2"
        ValueListItem5.DisplayText = "2FAQ币"
        ValueListItem6.DataValue = "3"
        ValueListItem6.DisplayText = "3FAQ币"
        ValueListItem7.DataValue = "4"
        ValueListItem7.DisplayText = "4FAQ币"
        ValueListItem8.DataValue = "5"
        ValueListItem8.DisplayText = "5FAQ币"
        ValueListItem9.DataValue = "6"
        ValueListItem9.DisplayText = "6FAQ币"
        ValueListItem10.DataValue = "7"
        ValueListItem10.DisplayText = "7FAQ币"
        ValueListItem11.DataValue = "8"
        ValueListItem11.DisplayText = "8FAQ币"
        ValueListItem12.DataValue = "9"
        ValueListItem12.DisplayText = "9FAQ币"
        Me.UltraComboEditor价格.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10, ValueListItem11, ValueListItem12})
        Me.UltraComboEditor价格.Location = New System.Drawing.Point(472, 61)
        Me.UltraComboEditor价格.Name = "UltraComboEditor价格"
        Me.UltraComboEditor价格.Size = New System.Drawing.Size(86, 21)
        Me.UltraComboEditor价格.TabIndex = 53
        Me.UltraComboEditor价格.Text = "3FAQ币"
        '
        'UltraNumericEditor分数
        '
        Me.UltraNumericEditor分数.Location = New System.Drawing.Point(472, 36)
        Me.UltraNumericEditor分数.Name = "UltraNumericEditor分数"
        Me.UltraNumericEditor分数.Size = New System.Drawing.Size(86, 21)
        Me.UltraNumericEditor分数.TabIndex = 52
        Me.UltraNumericEditor分数.Value = 1
        '
        'UltraButton关联知识点
        '
        Me.UltraButton关联知识点.Location = New System.Drawing.Point(569, 84)
        Me.UltraButton关联知识点.Name = "UltraButton关联知识点"
        Me.UltraButton关联知识点.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton关联知识点.TabIndex = 47
        Me.UltraButton关联知识点.Text = "关联知识点"
        '
        'UltraCheckEditor是否免费
        '
        Me.UltraCheckEditor是否免费.Checked = True
        Me.UltraCheckEditor是否免费.CheckState = System.Windows.Forms.CheckState.Checked
        Me.UltraCheckEditor是否免费.Location = New System.Drawing.Point(330, 62)
        Me.UltraCheckEditor是否免费.Name = "UltraCheckEditor是否免费"
        Me.UltraCheckEditor是否免费.Size = New System.Drawing.Size(86, 20)
        Me.UltraCheckEditor是否免费.TabIndex = 51
        Me.UltraCheckEditor是否免费.Text = "是否免费"
        '
        'UltraComboEditor试题资料
        '
        Me.UltraComboEditor试题资料.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ValueListItem13.DataValue = "试题"
        ValueListItem13.DisplayText = "试题"
        ValueListItem14.DataValue = "试卷"
        ValueListItem14.DisplayText = "试卷"
        Me.UltraComboEditor试题资料.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem13, ValueListItem14})
        Me.UltraComboEditor试题资料.Location = New System.Drawing.Point(330, 37)
        Me.UltraComboEditor试题资料.Name = "UltraComboEditor试题资料"
        Me.UltraComboEditor试题资料.Size = New System.Drawing.Size(86, 21)
        Me.UltraComboEditor试题资料.TabIndex = 49
        Me.UltraComboEditor试题资料.Text = "试卷"
        '
        'UltraTextEditor知识点OneselfID
        '
        Me.UltraTextEditor知识点OneselfID.Location = New System.Drawing.Point(63, 89)
        Me.UltraTextEditor知识点OneselfID.Name = "UltraTextEditor知识点OneselfID"
        Me.UltraTextEditor知识点OneselfID.ReadOnly = True
        Me.UltraTextEditor知识点OneselfID.Size = New System.Drawing.Size(353, 21)
        Me.UltraTextEditor知识点OneselfID.TabIndex = 45
        Me.UltraTextEditor知识点OneselfID.Text = "无"
        '
        '题型UltraCombo
        '
        Me.题型UltraCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.题型UltraCombo.Location = New System.Drawing.Point(63, 36)
        Me.题型UltraCombo.Name = "题型UltraCombo"
        Me.题型UltraCombo.Size = New System.Drawing.Size(86, 22)
        Me.题型UltraCombo.TabIndex = 41
        '
        '难度UltraCombo
        '
        Me.难度UltraCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.难度UltraCombo.Location = New System.Drawing.Point(63, 61)
        Me.难度UltraCombo.Name = "难度UltraCombo"
        Me.难度UltraCombo.Size = New System.Drawing.Size(86, 22)
        Me.难度UltraCombo.TabIndex = 40
        '
        '适用级别UltraCombo
        '
        Me.适用级别UltraCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.适用级别UltraCombo.Location = New System.Drawing.Point(196, 61)
        Me.适用级别UltraCombo.Name = "适用级别UltraCombo"
        Me.适用级别UltraCombo.Size = New System.Drawing.Size(86, 22)
        Me.适用级别UltraCombo.TabIndex = 39
        '
        '推荐程度UltraComboEditor
        '
        Me.推荐程度UltraComboEditor.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ValueListItem15.DataValue = "1"
        ValueListItem15.DisplayText = "1"
        ValueListItem16.DataValue = "2"
        ValueListItem16.DisplayText = "2"
        ValueListItem17.DataValue = "3"
        ValueListItem17.DisplayText = "3"
        ValueListItem18.DataValue = "4"
        ValueListItem18.DisplayText = "4"
        ValueListItem19.DataValue = "5"
        ValueListItem19.DisplayText = "5"
        ValueListItem20.DataValue = "6"
        ValueListItem20.DisplayText = "6"
        Me.推荐程度UltraComboEditor.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem15, ValueListItem16, ValueListItem17, ValueListItem18, ValueListItem19, ValueListItem20})
        Me.推荐程度UltraComboEditor.Location = New System.Drawing.Point(196, 37)
        Me.推荐程度UltraComboEditor.Name = "推荐程度UltraComboEditor"
        Me.推荐程度UltraComboEditor.Size = New System.Drawing.Size(86, 21)
        Me.推荐程度UltraComboEditor.TabIndex = 37
        Me.推荐程度UltraComboEditor.Text = "3"
        '
        '标题UltraTextEditor
        '
        Me.标题UltraTextEditor.Location = New System.Drawing.Point(63, 9)
        Me.标题UltraTextEditor.Name = "标题UltraTextEditor"
        Me.标题UltraTextEditor.Size = New System.Drawing.Size(495, 21)
        Me.标题UltraTextEditor.TabIndex = 25
        '
        'ultraTilePanel
        '
        Me.ultraTilePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ultraTilePanel.Location = New System.Drawing.Point(0, 0)
        Me.ultraTilePanel.Name = "ultraTilePanel"
        Me.ultraTilePanel.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.ultraTilePanel.Size = New System.Drawing.Size(884, 528)
        Me.ultraTilePanel.TabIndex = 7
        Me.ultraTilePanel.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = "试题内容"
        Me.UltraTile2.Control = Me.AxWebBrowser试题
        Me.UltraTile2.Controls.Add(Me.AxWebBrowser试题)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
        '
        'AxWebBrowser试题
        '
        Me.AxWebBrowser试题.Enabled = True
        Me.AxWebBrowser试题.Location = New System.Drawing.Point(0, 18)
        Me.AxWebBrowser试题.OcxState = CType(resources.GetObject("AxWebBrowser试题.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser试题.Size = New System.Drawing.Size(864, 490)
        Me.AxWebBrowser试题.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1128, 690)
        Me.SplitContainer1.SplitterDistance = 884
        Me.SplitContainer1.TabIndex = 0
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.UltraTilePanel1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraTilePanel3)
        Me.SplitContainer2.Size = New System.Drawing.Size(240, 690)
        Me.SplitContainer2.SplitterDistance = 315
        Me.SplitContainer2.TabIndex = 1
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(240, 315)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "操作"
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
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraComboEditor参考答案)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor答案分数)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraOptionSet答案)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton退出)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton答案分析)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton删除)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton添加答案)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton修改)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor编号)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel4)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraComboEditor正确得分比)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel3)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor答案关键字)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 18)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(220, 277)
        Me.UltraPanel1.TabIndex = 0
        '
        'UltraComboEditor参考答案
        '
        ValueListItem21.DataValue = "A"
        ValueListItem21.DisplayText = "A"
        ValueListItem22.DataValue = "B"
        ValueListItem22.DisplayText = "B"
        ValueListItem23.DataValue = "C"
        ValueListItem23.DisplayText = "C"
        ValueListItem24.DataValue = "D"
        ValueListItem24.DisplayText = "D"
        ValueListItem25.DataValue = "E"
        ValueListItem25.DisplayText = "E"
        ValueListItem26.DataValue = "F"
        ValueListItem26.DisplayText = "F"
        Me.UltraComboEditor参考答案.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem21, ValueListItem22, ValueListItem23, ValueListItem24, ValueListItem25, ValueListItem26})
        Me.UltraComboEditor参考答案.Location = New System.Drawing.Point(69, 10)
        Me.UltraComboEditor参考答案.Name = "UltraComboEditor参考答案"
        Me.UltraComboEditor参考答案.Size = New System.Drawing.Size(125, 21)
        Me.UltraComboEditor参考答案.TabIndex = 61
        '
        'UltraTextEditor答案分数
        '
        Me.UltraTextEditor答案分数.Location = New System.Drawing.Point(69, 115)
        Me.UltraTextEditor答案分数.Name = "UltraTextEditor答案分数"
        Me.UltraTextEditor答案分数.Size = New System.Drawing.Size(125, 21)
        Me.UltraTextEditor答案分数.TabIndex = 60
        Me.UltraTextEditor答案分数.Text = "1"
        '
        'UltraOptionSet答案
        '
        Me.UltraOptionSet答案.CheckedIndex = 0
        Me.UltraOptionSet答案.Enabled = False
        ValueListItem27.DataValue = "DOC"
        ValueListItem27.DisplayText = "DOC"
        ValueListItem28.DataValue = "PPT"
        ValueListItem28.DisplayText = "PPT"
        Me.UltraOptionSet答案.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem27, ValueListItem28})
        Me.UltraOptionSet答案.Location = New System.Drawing.Point(121, 145)
        Me.UltraOptionSet答案.Name = "UltraOptionSet答案"
        Me.UltraOptionSet答案.Size = New System.Drawing.Size(76, 67)
        Me.UltraOptionSet答案.TabIndex = 59
        Me.UltraOptionSet答案.Text = "DOC"
        '
        'UltraButton退出
        '
        Me.UltraButton退出.Location = New System.Drawing.Point(121, 220)
        Me.UltraButton退出.Name = "UltraButton退出"
        Me.UltraButton退出.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton退出.TabIndex = 58
        Me.UltraButton退出.Text = "退出"
        '
        'UltraButton答案分析
        '
        Me.UltraButton答案分析.Location = New System.Drawing.Point(36, 180)
        Me.UltraButton答案分析.Name = "UltraButton答案分析"
        Me.UltraButton答案分析.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton答案分析.TabIndex = 35
        Me.UltraButton答案分析.Text = "答案分析"
        '
        'UltraButton删除
        '
        Me.UltraButton删除.Location = New System.Drawing.Point(36, 218)
        Me.UltraButton删除.Name = "UltraButton删除"
        Me.UltraButton删除.Size = New System.Drawing.Size(76, 34)
        Me.UltraButton删除.TabIndex = 34
        Me.UltraButton删除.Text = "删除"
        '
        'UltraButton添加答案
        '
        Me.UltraButton添加答案.Location = New System.Drawing.Point(36, 145)
        Me.UltraButton添加答案.Name = "UltraButton添加答案"
        Me.UltraButton添加答案.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton添加答案.TabIndex = 33
        Me.UltraButton添加答案.Text = "添加答案"
        '
        'UltraButton修改
        '
        Me.UltraButton修改.Location = New System.Drawing.Point(173, 61)
        Me.UltraButton修改.Name = "UltraButton修改"
        Me.UltraButton修改.Size = New System.Drawing.Size(24, 21)
        Me.UltraButton修改.TabIndex = 32
        Me.UltraButton修改.Text = "UltraButton1"
        '
        'UltraTextEditor编号
        '
        Me.UltraTextEditor编号.Location = New System.Drawing.Point(69, 61)
        Me.UltraTextEditor编号.Name = "UltraTextEditor编号"
        Me.UltraTextEditor编号.Size = New System.Drawing.Size(98, 21)
        Me.UltraTextEditor编号.TabIndex = 31
        Me.UltraTextEditor编号.Text = "A"
        '
        'UltraLabel5
        '
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance21
        Me.UltraLabel5.Location = New System.Drawing.Point(18, 115)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(49, 23)
        Me.UltraLabel5.TabIndex = 30
        Me.UltraLabel5.Text = "分数:"
        '
        'UltraLabel4
        '
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance13
        Me.UltraLabel4.Location = New System.Drawing.Point(4, 60)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(63, 23)
        Me.UltraLabel4.TabIndex = 28
        Me.UltraLabel4.Text = "编号:"
        '
        'UltraLabel1
        '
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance20
        Me.UltraLabel1.Location = New System.Drawing.Point(4, 88)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(63, 23)
        Me.UltraLabel1.TabIndex = 27
        Me.UltraLabel1.Text = "得分比:"
        '
        'UltraComboEditor正确得分比
        '
        ValueListItem29.DataValue = "0.5"
        ValueListItem29.DisplayText = "0.5"
        ValueListItem30.DataValue = "1"
        ValueListItem30.DisplayText = "1"
        ValueListItem31.DataValue = "2"
        ValueListItem31.DisplayText = "2"
        ValueListItem32.DataValue = "3"
        ValueListItem32.DisplayText = "3"
        ValueListItem33.DataValue = "4"
        ValueListItem33.DisplayText = "4"
        ValueListItem34.DataValue = "5"
        ValueListItem34.DisplayText = "5"
        ValueListItem35.DataValue = "6"
        ValueListItem35.DisplayText = "6"
        ValueListItem36.DataValue = "7"
        ValueListItem36.DisplayText = "7"
        ValueListItem37.DataValue = "8"
        ValueListItem37.DisplayText = "8"
        ValueListItem38.DataValue = "9"
        ValueListItem38.DisplayText = "9"
        Me.UltraComboEditor正确得分比.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem29, ValueListItem30, ValueListItem31, ValueListItem32, ValueListItem33, ValueListItem34, ValueListItem35, ValueListItem36, ValueListItem37, ValueListItem38})
        Me.UltraComboEditor正确得分比.Location = New System.Drawing.Point(69, 89)
        Me.UltraComboEditor正确得分比.Name = "UltraComboEditor正确得分比"
        Me.UltraComboEditor正确得分比.Size = New System.Drawing.Size(125, 21)
        Me.UltraComboEditor正确得分比.TabIndex = 26
        Me.UltraComboEditor正确得分比.Text = "1"
        UltraToolTipInfo3.ToolTipText = "答案得分比"
        UltraToolTipInfo3.ToolTipTextFormatted = "当存在答案关键字时,得分比生效!<br/>当两个或两个以上的答案用#分开时按得分比计算分数!<br/>"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UltraComboEditor正确得分比, UltraToolTipInfo3)
        '
        'UltraLabel3
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance3
        Me.UltraLabel3.Location = New System.Drawing.Point(4, 35)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(63, 23)
        Me.UltraLabel3.TabIndex = 25
        Me.UltraLabel3.Text = "关键字:"
        '
        'UltraTextEditor答案关键字
        '
        Me.UltraTextEditor答案关键字.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraTextEditor答案关键字.Location = New System.Drawing.Point(69, 36)
        Me.UltraTextEditor答案关键字.Multiline = True
        Me.UltraTextEditor答案关键字.Name = "UltraTextEditor答案关键字"
        Me.UltraTextEditor答案关键字.Size = New System.Drawing.Size(125, 21)
        Me.UltraTextEditor答案关键字.TabIndex = 24
        UltraToolTipInfo2.ToolTipText = "答案关键字"
        UltraToolTipInfo2.ToolTipTextFormatted = "当存在多处答案时请在本处输入!<br/>&amp;:表示两个或两个以上的答案都正确<br/>#:表示两个" & _
            "或两个以上的答案为关键字<br/>"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UltraTextEditor答案关键字, UltraToolTipInfo2)
        '
        'UltraLabel2
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance2
        Me.UltraLabel2.Location = New System.Drawing.Point(4, 8)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(63, 23)
        Me.UltraLabel2.TabIndex = 23
        Me.UltraLabel2.Text = "参考答案:"
        '
        'UltraTilePanel3
        '
        Me.UltraTilePanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel3.Name = "UltraTilePanel3"
        Me.UltraTilePanel3.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel3.Size = New System.Drawing.Size(240, 371)
        Me.UltraTilePanel3.TabIndex = 1
        Me.UltraTilePanel3.Tiles.Add(Me.UltraTile4)
        '
        'UltraTile4
        '
        Me.UltraTile4.Caption = "答案列表"
        Me.UltraTile4.Control = Me.UltraGrid答案列表
        Me.UltraTile4.Controls.Add(Me.UltraGrid答案列表)
        Me.UltraTile4.Name = "UltraTile4"
        Me.UltraTile4.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile4.TabIndex = 1
        '
        'UltraGrid答案列表
        '
        Me.UltraGrid答案列表.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid答案列表.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid答案列表.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid答案列表.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid答案列表.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid答案列表.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid答案列表.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid答案列表.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid答案列表.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraGrid答案列表.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid答案列表.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid答案列表.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid答案列表.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid答案列表.Name = "UltraGrid答案列表"
        Me.UltraGrid答案列表.Size = New System.Drawing.Size(220, 333)
        Me.UltraGrid答案列表.TabIndex = 0
        '
        'UltraTile3
        '
        Me.UltraTile3.Name = "UltraTile3"
        Me.UltraTile3.TabIndex = 0
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.ContainingControl = Me
        Me.UltraToolTipManager1.ToolTipTitle = "答案关键字"
        '
        '添加试题
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1128, 690)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "添加试题"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "添加试题"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile7.ResumeLayout(False)
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox3.ResumeLayout(False)
        Me.UltraGroupBox3.PerformLayout()
        CType(Me.UltraOptionSet试题, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo用户所试题属试卷名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor价格, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor分数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCheckEditor是否免费, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor试题资料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor知识点OneselfID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.题型UltraCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.难度UltraCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.适用级别UltraCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.推荐程度UltraComboEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.标题UltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ultraTilePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ultraTilePanel.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        CType(Me.AxWebBrowser试题, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.UltraComboEditor参考答案, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor答案分数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSet答案, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor编号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor正确得分比, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor答案关键字, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel3.ResumeLayout(False)
        Me.UltraTile4.ResumeLayout(False)
        CType(Me.UltraGrid答案列表, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Private WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile7 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGroupBox3 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraComboEditor价格 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraNumericEditor分数 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraCheckEditor是否免费 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraComboEditor试题资料 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraButton关联知识点 As Infragistics.Win.Misc.UltraButton
    Public WithEvents UltraTextEditor知识点OneselfID As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraButton试卷管理 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents 题型UltraCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents 难度UltraCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents 适用级别UltraCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents 推荐程度UltraComboEditor As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraButton保存试题 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton新建试题 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents 标题UltraTextEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Private WithEvents ultraTilePanel As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents AxWebBrowser试题 As AxSHDocVw.AxWebBrowser
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraButton删除 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton添加答案 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton修改 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTextEditor编号 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraComboEditor正确得分比 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor答案关键字 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTilePanel3 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile4 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraCombo用户所试题属试卷名 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraButton答案分析 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraOptionSet答案 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraOptionSet试题 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraGrid答案列表 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTextEditor答案分数 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTile3 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents UltraComboEditor参考答案 As Infragistics.Win.UltraWinEditors.UltraComboEditor
End Class
